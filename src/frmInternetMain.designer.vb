Partial Class frmInternetMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternetMain))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.pnlSearchField = New System.Windows.Forms.Panel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lblInfoweb = New System.Windows.Forms.Label()
        Me.lblInfobrouth = New System.Windows.Forms.Label()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.btnNewSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnNextSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnCustomizeSearch = New System.Windows.Forms.ToolStripButton()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblSpSearch = New System.Windows.Forms.Label()
        Me.pnlTitlesearch = New System.Windows.Forms.Panel()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.btnCloseSearchPanle = New System.Windows.Forms.Button()
        Me.pnlFavorites = New System.Windows.Forms.Panel()
        Me.treeFavorites = New System.Windows.Forms.TreeView()
        Me.imgListFavorites = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnAddToFavorites = New System.Windows.Forms.ToolStripButton()
        Me.btnOrganizeFavoties = New System.Windows.Forms.ToolStripButton()
        Me.lblspFavoritesAdd = New System.Windows.Forms.Label()
        Me.pnlFavoritesTitle = New System.Windows.Forms.Panel()
        Me.lblFavoritesTitle = New System.Windows.Forms.Label()
        Me.btnCloseFavorites = New System.Windows.Forms.Button()
        Me.pnlResearch = New System.Windows.Forms.Panel()
        Me.pnlResearchFill = New System.Windows.Forms.Panel()
        Me.pnlGetServer = New System.Windows.Forms.Panel()
        Me.lblSearchGetServices = New System.Windows.Forms.Label()
        Me.picGetServices = New System.Windows.Forms.PictureBox()
        Me.pnlResearchOption = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.trResearch = New System.Windows.Forms.TreeView()
        Me.pnlResearchbutton = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.cmbResearch = New System.Windows.Forms.ComboBox()
        Me.pnltxtResearch = New System.Windows.Forms.Panel()
        Me.lblResearchFor = New System.Windows.Forms.Label()
        Me.pnlResearchTitle = New System.Windows.Forms.Panel()
        Me.lblResearch = New System.Windows.Forms.Label()
        Me.btnResearchClose = New System.Windows.Forms.Button()
        Me.pnlHistory = New System.Windows.Forms.Panel()
        Me.trHistory = New System.Windows.Forms.TreeView()
        Me.imgListHistory = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnViewHistory = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ByDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BySiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByMostVisitedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByOrderVisitedTodayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSearchHistory = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblspHistory = New System.Windows.Forms.Label()
        Me.pnlHistoryTitle = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblHistory = New System.Windows.Forms.Label()
        Me.btncloseHistory = New System.Windows.Forms.Button()
        Me.pnlMedia = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCloseMedia = New System.Windows.Forms.Button()
        Me.lblMedia = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolBarInternet = New System.Windows.Forms.ToolStrip()
        Me.tlbBack = New System.Windows.Forms.ToolStripButton()
        Me.tlbForward = New System.Windows.Forms.ToolStripButton()
        Me.tlbStop = New System.Windows.Forms.ToolStripButton()
        Me.tlbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tlbMainPage = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbSearch = New System.Windows.Forms.ToolStripButton()
        Me.tlbFavorites = New System.Windows.Forms.ToolStripButton()
        Me.tlbMedia = New System.Windows.Forms.ToolStripButton()
        Me.tlbHistory = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbEmail = New System.Windows.Forms.ToolStripButton()
        Me.tlbPrint = New System.Windows.Forms.ToolStripButton()
        Me.tlbDiscuss = New System.Windows.Forms.ToolStripButton()
        Me.tlbResearch = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetCallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditWithMicrosoftWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnPageSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageByMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkByMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShorcutToDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportAndExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkOfflineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindonThisPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandardButtonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddressBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.LockTheToolbarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStatusBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplorerBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoldersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.TipOfTheDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.GoToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoBack = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoForward = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.HomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.أوروباالغربيةWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.العربيةToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.المزيدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyrillcKOI8RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyrllicKOIUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrivacyReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemFavorites = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAddToFavorites = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnOrgnizeFavorites = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.LinksToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustumizeLinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MailAndNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewMessagwToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendALinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendAPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReadNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SynchronizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.DiagnosticConnectionProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnInternetOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsAndIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipOfTheDayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForNetscapeUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutInternetExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlbAddressBar = New System.Windows.Forms.ToolStrip()
        Me.lblAddress = New System.Windows.Forms.ToolStripLabel()
        Me.cmbAddress = New System.Windows.Forms.ToolStripComboBox()
        Me.btnGo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblLinks = New System.Windows.Forms.ToolStripLabel()
        Me.btnLinks = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetStatusBar = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnuItemWindowsMedia = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemWindows = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemFreeHotmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemCustomizeLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.conMnuBack = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.conMnuForward = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextMenuBars = New System.Windows.Forms.ContextMenu()
        Me.mnStandardButton = New System.Windows.Forms.MenuItem()
        Me.cmnAddressbar = New System.Windows.Forms.MenuItem()
        Me.cmnLinks = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.cmnLockTheToolbars = New System.Windows.Forms.MenuItem()
        Me.cmnCustomize = New System.Windows.Forms.MenuItem()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.pnlSearchField.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.pnlTitlesearch.SuspendLayout()
        Me.pnlFavorites.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlFavoritesTitle.SuspendLayout()
        Me.pnlResearch.SuspendLayout()
        Me.pnlResearchFill.SuspendLayout()
        Me.pnlGetServer.SuspendLayout()
        CType(Me.picGetServices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlResearchOption.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlResearchbutton.SuspendLayout()
        Me.pnlResearchTitle.SuspendLayout()
        Me.pnlHistory.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.pnlHistoryTitle.SuspendLayout()
        Me.pnlMedia.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolBarInternet.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.tlbAddressBar.SuspendLayout()
        Me.InternetStatusBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlSearch)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlFavorites)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlResearch)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlHistory)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlMedia)
        resources.ApplyResources(Me.SplitContainer1.Panel1, "SplitContainer1.Panel1")
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.SplitContainer1.Panel2, "SplitContainer1.Panel2")
        '
        'pnlSearch
        '
        Me.pnlSearch.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlSearch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSearch.Controls.Add(Me.pnlSearchField)
        Me.pnlSearch.Controls.Add(Me.ToolStrip3)
        Me.pnlSearch.Controls.Add(Me.lblInfo)
        Me.pnlSearch.Controls.Add(Me.lblSpSearch)
        Me.pnlSearch.Controls.Add(Me.pnlTitlesearch)
        resources.ApplyResources(Me.pnlSearch, "pnlSearch")
        Me.pnlSearch.Name = "pnlSearch"
        '
        'pnlSearchField
        '
        Me.pnlSearchField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSearchField.Controls.Add(Me.btnSearch)
        Me.pnlSearchField.Controls.Add(Me.txtSearch)
        Me.pnlSearchField.Controls.Add(Me.lblInfoweb)
        Me.pnlSearchField.Controls.Add(Me.lblInfobrouth)
        resources.ApplyResources(Me.pnlSearchField, "pnlSearchField")
        Me.pnlSearchField.Name = "pnlSearchField"
        '
        'btnSearch
        '
        resources.ApplyResources(Me.btnSearch, "btnSearch")
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        resources.ApplyResources(Me.txtSearch, "txtSearch")
        Me.txtSearch.Name = "txtSearch"
        '
        'lblInfoweb
        '
        resources.ApplyResources(Me.lblInfoweb, "lblInfoweb")
        Me.lblInfoweb.Name = "lblInfoweb"
        '
        'lblInfobrouth
        '
        resources.ApplyResources(Me.lblInfobrouth, "lblInfobrouth")
        Me.lblInfobrouth.Name = "lblInfobrouth"
        '
        'ToolStrip3
        '
        resources.ApplyResources(Me.ToolStrip3, "ToolStrip3")
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNewSearch, Me.btnNextSearch, Me.btnCustomizeSearch})
        Me.ToolStrip3.Name = "ToolStrip3"
        '
        'btnNewSearch
        '
        resources.ApplyResources(Me.btnNewSearch, "btnNewSearch")
        Me.btnNewSearch.Image = My.Resources.Resources.SearchPanel
        Me.btnNewSearch.Name = "btnNewSearch"
        '
        'btnNextSearch
        '
        resources.ApplyResources(Me.btnNextSearch, "btnNextSearch")
        Me.btnNextSearch.Image = My.Resources.Resources.SearchNext
        Me.btnNextSearch.Name = "btnNextSearch"
        '
        'btnCustomizeSearch
        '
        Me.btnCustomizeSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.btnCustomizeSearch, "btnCustomizeSearch")
        Me.btnCustomizeSearch.Name = "btnCustomizeSearch"
        '
        'lblInfo
        '
        resources.ApplyResources(Me.lblInfo, "lblInfo")
        Me.lblInfo.Name = "lblInfo"
        '
        'lblSpSearch
        '
        Me.lblSpSearch.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSpSearch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblSpSearch, "lblSpSearch")
        Me.lblSpSearch.Name = "lblSpSearch"
        '
        'pnlTitlesearch
        '
        Me.pnlTitlesearch.BackColor = System.Drawing.SystemColors.Control
        Me.pnlTitlesearch.Controls.Add(Me.lblSearch)
        Me.pnlTitlesearch.Controls.Add(Me.btnCloseSearchPanle)
        resources.ApplyResources(Me.pnlTitlesearch, "pnlTitlesearch")
        Me.pnlTitlesearch.Name = "pnlTitlesearch"
        '
        'lblSearch
        '
        resources.ApplyResources(Me.lblSearch, "lblSearch")
        Me.lblSearch.Name = "lblSearch"
        '
        'btnCloseSearchPanle
        '
        resources.ApplyResources(Me.btnCloseSearchPanle, "btnCloseSearchPanle")
        Me.btnCloseSearchPanle.ForeColor = System.Drawing.SystemColors.Control
        Me.btnCloseSearchPanle.Name = "btnCloseSearchPanle"
        '
        'pnlFavorites
        '
        Me.pnlFavorites.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlFavorites.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlFavorites.Controls.Add(Me.treeFavorites)
        Me.pnlFavorites.Controls.Add(Me.ToolStrip1)
        Me.pnlFavorites.Controls.Add(Me.lblspFavoritesAdd)
        Me.pnlFavorites.Controls.Add(Me.pnlFavoritesTitle)
        resources.ApplyResources(Me.pnlFavorites, "pnlFavorites")
        Me.pnlFavorites.Name = "pnlFavorites"
        '
        'treeFavorites
        '
        resources.ApplyResources(Me.treeFavorites, "treeFavorites")
        Me.treeFavorites.FullRowSelect = True
        Me.treeFavorites.ImageList = Me.imgListFavorites
        Me.treeFavorites.ItemHeight = 16
        Me.treeFavorites.Name = "treeFavorites"
        Me.treeFavorites.ShowLines = False
        Me.treeFavorites.ShowPlusMinus = False
        Me.treeFavorites.ShowRootLines = False
        '
        'imgListFavorites
        '
        Me.imgListFavorites.ImageStream = CType(resources.GetObject("imgListFavorites.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListFavorites.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListFavorites.Images.SetKeyName(0, "Internet.gif")
        Me.imgListFavorites.Images.SetKeyName(1, "Folder.gif")
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddToFavorites, Me.btnOrganizeFavoties})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'btnAddToFavorites
        '
        resources.ApplyResources(Me.btnAddToFavorites, "btnAddToFavorites")
        Me.btnAddToFavorites.Image = My.Resources.Resources.AddToFavorites
        Me.btnAddToFavorites.Name = "btnAddToFavorites"
        '
        'btnOrganizeFavoties
        '
        resources.ApplyResources(Me.btnOrganizeFavoties, "btnOrganizeFavoties")
        Me.btnOrganizeFavoties.Image = My.Resources.Resources.OrganizeFavorites
        Me.btnOrganizeFavoties.Name = "btnOrganizeFavoties"
        '
        'lblspFavoritesAdd
        '
        Me.lblspFavoritesAdd.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblspFavoritesAdd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblspFavoritesAdd, "lblspFavoritesAdd")
        Me.lblspFavoritesAdd.Name = "lblspFavoritesAdd"
        '
        'pnlFavoritesTitle
        '
        Me.pnlFavoritesTitle.BackColor = System.Drawing.SystemColors.Control
        Me.pnlFavoritesTitle.Controls.Add(Me.lblFavoritesTitle)
        Me.pnlFavoritesTitle.Controls.Add(Me.btnCloseFavorites)
        resources.ApplyResources(Me.pnlFavoritesTitle, "pnlFavoritesTitle")
        Me.pnlFavoritesTitle.Name = "pnlFavoritesTitle"
        '
        'lblFavoritesTitle
        '
        resources.ApplyResources(Me.lblFavoritesTitle, "lblFavoritesTitle")
        Me.lblFavoritesTitle.Name = "lblFavoritesTitle"
        '
        'btnCloseFavorites
        '
        resources.ApplyResources(Me.btnCloseFavorites, "btnCloseFavorites")
        Me.btnCloseFavorites.ForeColor = System.Drawing.SystemColors.Control
        Me.btnCloseFavorites.Name = "btnCloseFavorites"
        '
        'pnlResearch
        '
        Me.pnlResearch.BackColor = System.Drawing.Color.LightGray
        Me.pnlResearch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlResearch.Controls.Add(Me.pnlResearchFill)
        Me.pnlResearch.Controls.Add(Me.pnlResearchTitle)
        resources.ApplyResources(Me.pnlResearch, "pnlResearch")
        Me.pnlResearch.Name = "pnlResearch"
        '
        'pnlResearchFill
        '
        Me.pnlResearchFill.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.pnlResearchFill.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlResearchFill.Controls.Add(Me.pnlGetServer)
        Me.pnlResearchFill.Controls.Add(Me.pnlResearchOption)
        Me.pnlResearchFill.Controls.Add(Me.trResearch)
        Me.pnlResearchFill.Controls.Add(Me.pnlResearchbutton)
        Me.pnlResearchFill.Controls.Add(Me.cmbResearch)
        Me.pnlResearchFill.Controls.Add(Me.pnltxtResearch)
        Me.pnlResearchFill.Controls.Add(Me.lblResearchFor)
        resources.ApplyResources(Me.pnlResearchFill, "pnlResearchFill")
        Me.pnlResearchFill.Name = "pnlResearchFill"
        '
        'pnlGetServer
        '
        Me.pnlGetServer.Controls.Add(Me.lblSearchGetServices)
        Me.pnlGetServer.Controls.Add(Me.picGetServices)
        resources.ApplyResources(Me.pnlGetServer, "pnlGetServer")
        Me.pnlGetServer.Name = "pnlGetServer"
        '
        'lblSearchGetServices
        '
        resources.ApplyResources(Me.lblSearchGetServices, "lblSearchGetServices")
        Me.lblSearchGetServices.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSearchGetServices.Name = "lblSearchGetServices"
        '
        'picGetServices
        '
        resources.ApplyResources(Me.picGetServices, "picGetServices")
        Me.picGetServices.Name = "picGetServices"
        Me.picGetServices.TabStop = False
        '
        'pnlResearchOption
        '
        Me.pnlResearchOption.Controls.Add(Me.Label3)
        Me.pnlResearchOption.Controls.Add(Me.PictureBox1)
        resources.ApplyResources(Me.pnlResearchOption, "pnlResearchOption")
        Me.pnlResearchOption.Name = "pnlResearchOption"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Name = "Label3"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'trResearch
        '
        resources.ApplyResources(Me.trResearch, "trResearch")
        Me.trResearch.ItemHeight = 16
        Me.trResearch.Name = "trResearch"
        '
        'pnlResearchbutton
        '
        Me.pnlResearchbutton.Controls.Add(Me.Button1)
        Me.pnlResearchbutton.Controls.Add(Me.btnBack)
        resources.ApplyResources(Me.pnlResearchbutton, "pnlResearchbutton")
        Me.pnlResearchbutton.Name = "pnlResearchbutton"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        '
        'btnBack
        '
        resources.ApplyResources(Me.btnBack, "btnBack")
        Me.btnBack.Name = "btnBack"
        '
        'cmbResearch
        '
        resources.ApplyResources(Me.cmbResearch, "cmbResearch")
        Me.cmbResearch.Items.AddRange(New Object() {resources.GetString("cmbResearch.Items"), resources.GetString("cmbResearch.Items1"), resources.GetString("cmbResearch.Items2"), resources.GetString("cmbResearch.Items3"), resources.GetString("cmbResearch.Items4"), resources.GetString("cmbResearch.Items5"), resources.GetString("cmbResearch.Items6"), resources.GetString("cmbResearch.Items7"), resources.GetString("cmbResearch.Items8"), resources.GetString("cmbResearch.Items9"), resources.GetString("cmbResearch.Items10"), resources.GetString("cmbResearch.Items11"), resources.GetString("cmbResearch.Items12"), resources.GetString("cmbResearch.Items13")})
        Me.cmbResearch.Name = "cmbResearch"
        '
        'pnltxtResearch
        '
        resources.ApplyResources(Me.pnltxtResearch, "pnltxtResearch")
        Me.pnltxtResearch.Name = "pnltxtResearch"
        '
        'lblResearchFor
        '
        resources.ApplyResources(Me.lblResearchFor, "lblResearchFor")
        Me.lblResearchFor.Name = "lblResearchFor"
        '
        'pnlResearchTitle
        '
        Me.pnlResearchTitle.BackColor = System.Drawing.SystemColors.Control
        Me.pnlResearchTitle.Controls.Add(Me.lblResearch)
        Me.pnlResearchTitle.Controls.Add(Me.btnResearchClose)
        resources.ApplyResources(Me.pnlResearchTitle, "pnlResearchTitle")
        Me.pnlResearchTitle.Name = "pnlResearchTitle"
        '
        'lblResearch
        '
        resources.ApplyResources(Me.lblResearch, "lblResearch")
        Me.lblResearch.Name = "lblResearch"
        '
        'btnResearchClose
        '
        resources.ApplyResources(Me.btnResearchClose, "btnResearchClose")
        Me.btnResearchClose.ForeColor = System.Drawing.SystemColors.Control
        Me.btnResearchClose.Name = "btnResearchClose"
        '
        'pnlHistory
        '
        Me.pnlHistory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlHistory.Controls.Add(Me.trHistory)
        Me.pnlHistory.Controls.Add(Me.ToolStrip2)
        Me.pnlHistory.Controls.Add(Me.Label1)
        Me.pnlHistory.Controls.Add(Me.lblspHistory)
        Me.pnlHistory.Controls.Add(Me.pnlHistoryTitle)
        resources.ApplyResources(Me.pnlHistory, "pnlHistory")
        Me.pnlHistory.Name = "pnlHistory"
        '
        'trHistory
        '
        resources.ApplyResources(Me.trHistory, "trHistory")
        Me.trHistory.ImageList = Me.imgListHistory
        Me.trHistory.ItemHeight = 16
        Me.trHistory.Name = "trHistory"
        Me.trHistory.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("trHistory.Nodes"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trHistory.Nodes1"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trHistory.Nodes2"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trHistory.Nodes3"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trHistory.Nodes4"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trHistory.Nodes5"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trHistory.Nodes6"), System.Windows.Forms.TreeNode)})
        Me.trHistory.ShowLines = False
        Me.trHistory.ShowPlusMinus = False
        Me.trHistory.ShowRootLines = False
        '
        'imgListHistory
        '
        Me.imgListHistory.ImageStream = CType(resources.GetObject("imgListHistory.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListHistory.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListHistory.Images.SetKeyName(0, "51.gif")
        '
        'ToolStrip2
        '
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnViewHistory, Me.btnSearchHistory})
        Me.ToolStrip2.Name = "ToolStrip2"
        '
        'btnViewHistory
        '
        Me.btnViewHistory.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnViewHistory.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByDateToolStripMenuItem, Me.BySiteToolStripMenuItem, Me.ByMostVisitedToolStripMenuItem, Me.ByOrderVisitedTodayToolStripMenuItem})
        resources.ApplyResources(Me.btnViewHistory, "btnViewHistory")
        Me.btnViewHistory.Name = "btnViewHistory"
        '
        'ByDateToolStripMenuItem
        '
        Me.ByDateToolStripMenuItem.Checked = True
        Me.ByDateToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ByDateToolStripMenuItem.Name = "ByDateToolStripMenuItem"
        resources.ApplyResources(Me.ByDateToolStripMenuItem, "ByDateToolStripMenuItem")
        '
        'BySiteToolStripMenuItem
        '
        Me.BySiteToolStripMenuItem.Name = "BySiteToolStripMenuItem"
        resources.ApplyResources(Me.BySiteToolStripMenuItem, "BySiteToolStripMenuItem")
        '
        'ByMostVisitedToolStripMenuItem
        '
        Me.ByMostVisitedToolStripMenuItem.Name = "ByMostVisitedToolStripMenuItem"
        resources.ApplyResources(Me.ByMostVisitedToolStripMenuItem, "ByMostVisitedToolStripMenuItem")
        '
        'ByOrderVisitedTodayToolStripMenuItem
        '
        Me.ByOrderVisitedTodayToolStripMenuItem.Name = "ByOrderVisitedTodayToolStripMenuItem"
        resources.ApplyResources(Me.ByOrderVisitedTodayToolStripMenuItem, "ByOrderVisitedTodayToolStripMenuItem")
        '
        'btnSearchHistory
        '
        resources.ApplyResources(Me.btnSearchHistory, "btnSearchHistory")
        Me.btnSearchHistory.Name = "btnSearchHistory"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'lblspHistory
        '
        Me.lblspHistory.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblspHistory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblspHistory, "lblspHistory")
        Me.lblspHistory.Name = "lblspHistory"
        '
        'pnlHistoryTitle
        '
        Me.pnlHistoryTitle.BackColor = System.Drawing.SystemColors.Control
        Me.pnlHistoryTitle.Controls.Add(Me.Label2)
        Me.pnlHistoryTitle.Controls.Add(Me.lblHistory)
        Me.pnlHistoryTitle.Controls.Add(Me.btncloseHistory)
        resources.ApplyResources(Me.pnlHistoryTitle, "pnlHistoryTitle")
        Me.pnlHistoryTitle.Name = "pnlHistoryTitle"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'lblHistory
        '
        resources.ApplyResources(Me.lblHistory, "lblHistory")
        Me.lblHistory.Name = "lblHistory"
        '
        'btncloseHistory
        '
        resources.ApplyResources(Me.btncloseHistory, "btncloseHistory")
        Me.btncloseHistory.ForeColor = System.Drawing.SystemColors.Control
        Me.btncloseHistory.Name = "btncloseHistory"
        '
        'pnlMedia
        '
        Me.pnlMedia.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlMedia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMedia.Controls.Add(Me.PictureBox2)
        Me.pnlMedia.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.pnlMedia, "pnlMedia")
        Me.pnlMedia.Name = "pnlMedia"
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Image = My.Resources.Resources.MediaPanel
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.btnCloseMedia)
        Me.Panel2.Controls.Add(Me.lblMedia)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'btnCloseMedia
        '
        resources.ApplyResources(Me.btnCloseMedia, "btnCloseMedia")
        Me.btnCloseMedia.ForeColor = System.Drawing.SystemColors.Control
        Me.btnCloseMedia.Name = "btnCloseMedia"
        '
        'lblMedia
        '
        resources.ApplyResources(Me.lblMedia, "lblMedia")
        Me.lblMedia.Name = "lblMedia"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'ToolBarInternet
        '
        resources.ApplyResources(Me.ToolBarInternet, "ToolBarInternet")
        Me.ToolBarInternet.ImageScalingSize = New System.Drawing.Size(30, 35)
        Me.ToolBarInternet.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbBack, Me.tlbForward, Me.tlbStop, Me.tlbRefresh, Me.tlbMainPage, Me.ToolStripSeparator1, Me.tlbSearch, Me.tlbFavorites, Me.tlbMedia, Me.tlbHistory, Me.ToolStripSeparator2, Me.tlbEmail, Me.tlbPrint, Me.tlbDiscuss, Me.tlbResearch})
        Me.ToolBarInternet.Name = "ToolBarInternet"
        '
        'tlbBack
        '
        resources.ApplyResources(Me.tlbBack, "tlbBack")
        Me.tlbBack.Image = My.Resources.Resources.Back
        Me.tlbBack.Name = "tlbBack"
        '
        'tlbForward
        '
        resources.ApplyResources(Me.tlbForward, "tlbForward")
        Me.tlbForward.Image = My.Resources.Resources.Forward_Internet
        Me.tlbForward.Name = "tlbForward"
        '
        'tlbStop
        '
        resources.ApplyResources(Me.tlbStop, "tlbStop")
        Me.tlbStop.Image = My.Resources.Resources._stop
        Me.tlbStop.Name = "tlbStop"
        '
        'tlbRefresh
        '
        resources.ApplyResources(Me.tlbRefresh, "tlbRefresh")
        Me.tlbRefresh.Image = My.Resources.Resources.Refresh
        Me.tlbRefresh.Name = "tlbRefresh"
        '
        'tlbMainPage
        '
        resources.ApplyResources(Me.tlbMainPage, "tlbMainPage")
        Me.tlbMainPage.Image = My.Resources.Resources.MainPage
        Me.tlbMainPage.Name = "tlbMainPage"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'tlbSearch
        '
        resources.ApplyResources(Me.tlbSearch, "tlbSearch")
        Me.tlbSearch.Image = My.Resources.Resources.Search
        Me.tlbSearch.Name = "tlbSearch"
        '
        'tlbFavorites
        '
        resources.ApplyResources(Me.tlbFavorites, "tlbFavorites")
        Me.tlbFavorites.Image = My.Resources.Resources.Favorites
        Me.tlbFavorites.Name = "tlbFavorites"
        '
        'tlbMedia
        '
        resources.ApplyResources(Me.tlbMedia, "tlbMedia")
        Me.tlbMedia.Image = My.Resources.Resources.Media
        Me.tlbMedia.Name = "tlbMedia"
        '
        'tlbHistory
        '
        resources.ApplyResources(Me.tlbHistory, "tlbHistory")
        Me.tlbHistory.Image = My.Resources.Resources.History
        Me.tlbHistory.Name = "tlbHistory"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tlbEmail
        '
        resources.ApplyResources(Me.tlbEmail, "tlbEmail")
        Me.tlbEmail.Image = My.Resources.Resources.Email
        Me.tlbEmail.Name = "tlbEmail"
        '
        'tlbPrint
        '
        resources.ApplyResources(Me.tlbPrint, "tlbPrint")
        Me.tlbPrint.Image = My.Resources.Resources.Print
        Me.tlbPrint.Name = "tlbPrint"
        '
        'tlbDiscuss
        '
        resources.ApplyResources(Me.tlbDiscuss, "tlbDiscuss")
        Me.tlbDiscuss.Image = My.Resources.Resources.Discuss
        Me.tlbDiscuss.Name = "tlbDiscuss"
        '
        'tlbResearch
        '
        resources.ApplyResources(Me.tlbResearch, "tlbResearch")
        Me.tlbResearch.Image = My.Resources.Resources.Research
        Me.tlbResearch.Name = "tlbResearch"
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.mnuItemFavorites, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.mnOpen, Me.EditWithMicrosoftWordToolStripMenuItem, Me.SaveToolStripMenuItem, Me.mnSaveAs, Me.ToolStripMenuItem1, Me.mnPageSetup, Me.mnPrint, Me.mnPrintPreview, Me.ToolStripMenuItem2, Me.SendToolStripMenuItem, Me.ImportAndExportToolStripMenuItem, Me.ToolStripMenuItem3, Me.PropertiesToolStripMenuItem, Me.WorkOfflineToolStripMenuItem, Me.CloseToolStripMenuItem})
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowToolStripMenuItem, Me.ToolStripMenuItem4, Me.MessageToolStripMenuItem, Me.PostToolStripMenuItem, Me.ContactToolStripMenuItem, Me.InternetCallToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        resources.ApplyResources(Me.WindowToolStripMenuItem, "WindowToolStripMenuItem")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'MessageToolStripMenuItem
        '
        Me.MessageToolStripMenuItem.Name = "MessageToolStripMenuItem"
        resources.ApplyResources(Me.MessageToolStripMenuItem, "MessageToolStripMenuItem")
        '
        'PostToolStripMenuItem
        '
        Me.PostToolStripMenuItem.Name = "PostToolStripMenuItem"
        resources.ApplyResources(Me.PostToolStripMenuItem, "PostToolStripMenuItem")
        '
        'ContactToolStripMenuItem
        '
        Me.ContactToolStripMenuItem.Name = "ContactToolStripMenuItem"
        resources.ApplyResources(Me.ContactToolStripMenuItem, "ContactToolStripMenuItem")
        '
        'InternetCallToolStripMenuItem
        '
        Me.InternetCallToolStripMenuItem.Name = "InternetCallToolStripMenuItem"
        resources.ApplyResources(Me.InternetCallToolStripMenuItem, "InternetCallToolStripMenuItem")
        '
        'mnOpen
        '
        Me.mnOpen.Name = "mnOpen"
        resources.ApplyResources(Me.mnOpen, "mnOpen")
        '
        'EditWithMicrosoftWordToolStripMenuItem
        '
        Me.EditWithMicrosoftWordToolStripMenuItem.Name = "EditWithMicrosoftWordToolStripMenuItem"
        resources.ApplyResources(Me.EditWithMicrosoftWordToolStripMenuItem, "EditWithMicrosoftWordToolStripMenuItem")
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        '
        'mnSaveAs
        '
        Me.mnSaveAs.Name = "mnSaveAs"
        resources.ApplyResources(Me.mnSaveAs, "mnSaveAs")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'mnPageSetup
        '
        Me.mnPageSetup.Name = "mnPageSetup"
        resources.ApplyResources(Me.mnPageSetup, "mnPageSetup")
        '
        'mnPrint
        '
        Me.mnPrint.Name = "mnPrint"
        resources.ApplyResources(Me.mnPrint, "mnPrint")
        '
        'mnPrintPreview
        '
        Me.mnPrintPreview.Name = "mnPrintPreview"
        resources.ApplyResources(Me.mnPrintPreview, "mnPrintPreview")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'SendToolStripMenuItem
        '
        Me.SendToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PageByMailToolStripMenuItem, Me.LinkByMailToolStripMenuItem, Me.ShorcutToDesktopToolStripMenuItem})
        Me.SendToolStripMenuItem.Name = "SendToolStripMenuItem"
        resources.ApplyResources(Me.SendToolStripMenuItem, "SendToolStripMenuItem")
        '
        'PageByMailToolStripMenuItem
        '
        Me.PageByMailToolStripMenuItem.Name = "PageByMailToolStripMenuItem"
        resources.ApplyResources(Me.PageByMailToolStripMenuItem, "PageByMailToolStripMenuItem")
        '
        'LinkByMailToolStripMenuItem
        '
        Me.LinkByMailToolStripMenuItem.Name = "LinkByMailToolStripMenuItem"
        resources.ApplyResources(Me.LinkByMailToolStripMenuItem, "LinkByMailToolStripMenuItem")
        '
        'ShorcutToDesktopToolStripMenuItem
        '
        Me.ShorcutToDesktopToolStripMenuItem.Name = "ShorcutToDesktopToolStripMenuItem"
        resources.ApplyResources(Me.ShorcutToDesktopToolStripMenuItem, "ShorcutToDesktopToolStripMenuItem")
        '
        'ImportAndExportToolStripMenuItem
        '
        Me.ImportAndExportToolStripMenuItem.Name = "ImportAndExportToolStripMenuItem"
        resources.ApplyResources(Me.ImportAndExportToolStripMenuItem, "ImportAndExportToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        resources.ApplyResources(Me.PropertiesToolStripMenuItem, "PropertiesToolStripMenuItem")
        '
        'WorkOfflineToolStripMenuItem
        '
        Me.WorkOfflineToolStripMenuItem.Name = "WorkOfflineToolStripMenuItem"
        resources.ApplyResources(Me.WorkOfflineToolStripMenuItem, "WorkOfflineToolStripMenuItem")
        '
        'CloseToolStripMenuItem
        '
        resources.ApplyResources(Me.CloseToolStripMenuItem, "CloseToolStripMenuItem")
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PaToolStripMenuItem, Me.ToolStripMenuItem5, Me.SelectAllToolStripMenuItem, Me.FindonThisPageToolStripMenuItem})
        resources.ApplyResources(Me.EditToolStripMenuItem, "EditToolStripMenuItem")
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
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
        'PaToolStripMenuItem
        '
        Me.PaToolStripMenuItem.Name = "PaToolStripMenuItem"
        resources.ApplyResources(Me.PaToolStripMenuItem, "PaToolStripMenuItem")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        resources.ApplyResources(Me.SelectAllToolStripMenuItem, "SelectAllToolStripMenuItem")
        '
        'FindonThisPageToolStripMenuItem
        '
        Me.FindonThisPageToolStripMenuItem.Name = "FindonThisPageToolStripMenuItem"
        resources.ApplyResources(Me.FindonThisPageToolStripMenuItem, "FindonThisPageToolStripMenuItem")
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarsToolStripMenuItem, Me.mnStatusBar, Me.ExplorerBarToolStripMenuItem, Me.ToolStripMenuItem6, Me.GoToToolStripMenuItem, Me.StopToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.ToolStripMenuItem7, Me.TextSizeToolStripMenuItem, Me.EncodingToolStripMenuItem, Me.ToolStripMenuItem8, Me.SourceToolStripMenuItem, Me.PrivacyReportToolStripMenuItem, Me.FullScreenToolStripMenuItem})
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        '
        'ToolbarsToolStripMenuItem
        '
        Me.ToolbarsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardButtonsToolStripMenuItem, Me.AddressBarToolStripMenuItem, Me.LinksToolStripMenuItem, Me.ToolStripMenuItem9, Me.LockTheToolbarsToolStripMenuItem, Me.CustomizeToolStripMenuItem})
        Me.ToolbarsToolStripMenuItem.Name = "ToolbarsToolStripMenuItem"
        resources.ApplyResources(Me.ToolbarsToolStripMenuItem, "ToolbarsToolStripMenuItem")
        '
        'StandardButtonsToolStripMenuItem
        '
        Me.StandardButtonsToolStripMenuItem.Checked = True
        Me.StandardButtonsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StandardButtonsToolStripMenuItem.Name = "StandardButtonsToolStripMenuItem"
        resources.ApplyResources(Me.StandardButtonsToolStripMenuItem, "StandardButtonsToolStripMenuItem")
        '
        'AddressBarToolStripMenuItem
        '
        Me.AddressBarToolStripMenuItem.Checked = True
        Me.AddressBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AddressBarToolStripMenuItem.Name = "AddressBarToolStripMenuItem"
        resources.ApplyResources(Me.AddressBarToolStripMenuItem, "AddressBarToolStripMenuItem")
        '
        'LinksToolStripMenuItem
        '
        Me.LinksToolStripMenuItem.Checked = True
        Me.LinksToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LinksToolStripMenuItem.Name = "LinksToolStripMenuItem"
        resources.ApplyResources(Me.LinksToolStripMenuItem, "LinksToolStripMenuItem")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        'LockTheToolbarsToolStripMenuItem
        '
        Me.LockTheToolbarsToolStripMenuItem.Checked = True
        Me.LockTheToolbarsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LockTheToolbarsToolStripMenuItem.Name = "LockTheToolbarsToolStripMenuItem"
        resources.ApplyResources(Me.LockTheToolbarsToolStripMenuItem, "LockTheToolbarsToolStripMenuItem")
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        resources.ApplyResources(Me.CustomizeToolStripMenuItem, "CustomizeToolStripMenuItem")
        '
        'mnStatusBar
        '
        Me.mnStatusBar.Checked = True
        Me.mnStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnStatusBar.Name = "mnStatusBar"
        resources.ApplyResources(Me.mnStatusBar, "mnStatusBar")
        '
        'ExplorerBarToolStripMenuItem
        '
        Me.ExplorerBarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem, Me.FavoritesToolStripMenuItem1, Me.MediaToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.FoldersToolStripMenuItem, Me.ToolStripMenuItem10, Me.TipOfTheDayToolStripMenuItem})
        Me.ExplorerBarToolStripMenuItem.Name = "ExplorerBarToolStripMenuItem"
        resources.ApplyResources(Me.ExplorerBarToolStripMenuItem, "ExplorerBarToolStripMenuItem")
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        resources.ApplyResources(Me.SearchToolStripMenuItem, "SearchToolStripMenuItem")
        '
        'FavoritesToolStripMenuItem1
        '
        Me.FavoritesToolStripMenuItem1.Name = "FavoritesToolStripMenuItem1"
        resources.ApplyResources(Me.FavoritesToolStripMenuItem1, "FavoritesToolStripMenuItem1")
        '
        'MediaToolStripMenuItem
        '
        Me.MediaToolStripMenuItem.Name = "MediaToolStripMenuItem"
        resources.ApplyResources(Me.MediaToolStripMenuItem, "MediaToolStripMenuItem")
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        resources.ApplyResources(Me.HistoryToolStripMenuItem, "HistoryToolStripMenuItem")
        '
        'FoldersToolStripMenuItem
        '
        Me.FoldersToolStripMenuItem.Name = "FoldersToolStripMenuItem"
        resources.ApplyResources(Me.FoldersToolStripMenuItem, "FoldersToolStripMenuItem")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        'TipOfTheDayToolStripMenuItem
        '
        Me.TipOfTheDayToolStripMenuItem.Name = "TipOfTheDayToolStripMenuItem"
        resources.ApplyResources(Me.TipOfTheDayToolStripMenuItem, "TipOfTheDayToolStripMenuItem")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'GoToToolStripMenuItem
        '
        Me.GoToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoBack, Me.GoForward, Me.ToolStripMenuItem11, Me.HomePageToolStripMenuItem})
        Me.GoToToolStripMenuItem.Name = "GoToToolStripMenuItem"
        resources.ApplyResources(Me.GoToToolStripMenuItem, "GoToToolStripMenuItem")
        '
        'GoBack
        '
        Me.GoBack.Name = "GoBack"
        resources.ApplyResources(Me.GoBack, "GoBack")
        '
        'GoForward
        '
        Me.GoForward.Name = "GoForward"
        resources.ApplyResources(Me.GoForward, "GoForward")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        'HomePageToolStripMenuItem
        '
        Me.HomePageToolStripMenuItem.Name = "HomePageToolStripMenuItem"
        resources.ApplyResources(Me.HomePageToolStripMenuItem, "HomePageToolStripMenuItem")
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        resources.ApplyResources(Me.StopToolStripMenuItem, "StopToolStripMenuItem")
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        resources.ApplyResources(Me.RefreshToolStripMenuItem, "RefreshToolStripMenuItem")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'TextSizeToolStripMenuItem
        '
        Me.TextSizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LargestToolStripMenuItem, Me.LargerToolStripMenuItem, Me.MediumToolStripMenuItem, Me.SmallerToolStripMenuItem, Me.SmallestToolStripMenuItem})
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
        'MediumToolStripMenuItem
        '
        Me.MediumToolStripMenuItem.Name = "MediumToolStripMenuItem"
        resources.ApplyResources(Me.MediumToolStripMenuItem, "MediumToolStripMenuItem")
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
        Me.EncodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.أوروباالغربيةWindowsToolStripMenuItem, Me.العربيةToolStripMenuItem, Me.المزيدToolStripMenuItem, Me.CyrillcKOI8RToolStripMenuItem, Me.CyrllicKOIUToolStripMenuItem})
        Me.EncodingToolStripMenuItem.Name = "EncodingToolStripMenuItem"
        resources.ApplyResources(Me.EncodingToolStripMenuItem, "EncodingToolStripMenuItem")
        '
        'أوروباالغربيةWindowsToolStripMenuItem
        '
        Me.أوروباالغربيةWindowsToolStripMenuItem.Name = "أوروباالغربيةWindowsToolStripMenuItem"
        resources.ApplyResources(Me.أوروباالغربيةWindowsToolStripMenuItem, "أوروباالغربيةWindowsToolStripMenuItem")
        '
        'العربيةToolStripMenuItem
        '
        Me.العربيةToolStripMenuItem.Name = "العربيةToolStripMenuItem"
        resources.ApplyResources(Me.العربيةToolStripMenuItem, "العربيةToolStripMenuItem")
        '
        'المزيدToolStripMenuItem
        '
        Me.المزيدToolStripMenuItem.Name = "المزيدToolStripMenuItem"
        resources.ApplyResources(Me.المزيدToolStripMenuItem, "المزيدToolStripMenuItem")
        '
        'CyrillcKOI8RToolStripMenuItem
        '
        Me.CyrillcKOI8RToolStripMenuItem.Name = "CyrillcKOI8RToolStripMenuItem"
        resources.ApplyResources(Me.CyrillcKOI8RToolStripMenuItem, "CyrillcKOI8RToolStripMenuItem")
        '
        'CyrllicKOIUToolStripMenuItem
        '
        Me.CyrllicKOIUToolStripMenuItem.Name = "CyrllicKOIUToolStripMenuItem"
        resources.ApplyResources(Me.CyrllicKOIUToolStripMenuItem, "CyrllicKOIUToolStripMenuItem")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'SourceToolStripMenuItem
        '
        Me.SourceToolStripMenuItem.Name = "SourceToolStripMenuItem"
        resources.ApplyResources(Me.SourceToolStripMenuItem, "SourceToolStripMenuItem")
        '
        'PrivacyReportToolStripMenuItem
        '
        resources.ApplyResources(Me.PrivacyReportToolStripMenuItem, "PrivacyReportToolStripMenuItem")
        Me.PrivacyReportToolStripMenuItem.Name = "PrivacyReportToolStripMenuItem"
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        resources.ApplyResources(Me.FullScreenToolStripMenuItem, "FullScreenToolStripMenuItem")
        '
        'mnuItemFavorites
        '
        Me.mnuItemFavorites.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAddToFavorites, Me.mnOrgnizeFavorites, Me.ToolStripMenuItem12, Me.LinksToolStripMenuItem1})
        resources.ApplyResources(Me.mnuItemFavorites, "mnuItemFavorites")
        Me.mnuItemFavorites.Name = "mnuItemFavorites"
        '
        'mnAddToFavorites
        '
        Me.mnAddToFavorites.Name = "mnAddToFavorites"
        resources.ApplyResources(Me.mnAddToFavorites, "mnAddToFavorites")
        '
        'mnOrgnizeFavorites
        '
        Me.mnOrgnizeFavorites.Name = "mnOrgnizeFavorites"
        resources.ApplyResources(Me.mnOrgnizeFavorites, "mnOrgnizeFavorites")
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        '
        'LinksToolStripMenuItem1
        '
        Me.LinksToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustumizeLinksToolStripMenuItem, Me.WindowsToolStripMenuItem})
        Me.LinksToolStripMenuItem1.Name = "LinksToolStripMenuItem1"
        resources.ApplyResources(Me.LinksToolStripMenuItem1, "LinksToolStripMenuItem1")
        '
        'CustumizeLinksToolStripMenuItem
        '
        Me.CustumizeLinksToolStripMenuItem.Name = "CustumizeLinksToolStripMenuItem"
        resources.ApplyResources(Me.CustumizeLinksToolStripMenuItem, "CustumizeLinksToolStripMenuItem")
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        resources.ApplyResources(Me.WindowsToolStripMenuItem, "WindowsToolStripMenuItem")
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MailAndNewsToolStripMenuItem, Me.SynchronizeToolStripMenuItem, Me.WindowsUpdateToolStripMenuItem, Me.ToolStripMenuItem13, Me.DiagnosticConnectionProblemToolStripMenuItem, Me.ToolStripMenuItem14, Me.mnInternetOptions})
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        '
        'MailAndNewsToolStripMenuItem
        '
        Me.MailAndNewsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadMailToolStripMenuItem, Me.NewMessagwToolStripMenuItem, Me.SendALinkToolStripMenuItem, Me.SendAPageToolStripMenuItem, Me.ToolStripMenuItem15, Me.ReadNewsToolStripMenuItem})
        Me.MailAndNewsToolStripMenuItem.Name = "MailAndNewsToolStripMenuItem"
        resources.ApplyResources(Me.MailAndNewsToolStripMenuItem, "MailAndNewsToolStripMenuItem")
        '
        'ReadMailToolStripMenuItem
        '
        Me.ReadMailToolStripMenuItem.Name = "ReadMailToolStripMenuItem"
        resources.ApplyResources(Me.ReadMailToolStripMenuItem, "ReadMailToolStripMenuItem")
        '
        'NewMessagwToolStripMenuItem
        '
        Me.NewMessagwToolStripMenuItem.Name = "NewMessagwToolStripMenuItem"
        resources.ApplyResources(Me.NewMessagwToolStripMenuItem, "NewMessagwToolStripMenuItem")
        '
        'SendALinkToolStripMenuItem
        '
        Me.SendALinkToolStripMenuItem.Name = "SendALinkToolStripMenuItem"
        resources.ApplyResources(Me.SendALinkToolStripMenuItem, "SendALinkToolStripMenuItem")
        '
        'SendAPageToolStripMenuItem
        '
        Me.SendAPageToolStripMenuItem.Name = "SendAPageToolStripMenuItem"
        resources.ApplyResources(Me.SendAPageToolStripMenuItem, "SendAPageToolStripMenuItem")
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        resources.ApplyResources(Me.ToolStripMenuItem15, "ToolStripMenuItem15")
        '
        'ReadNewsToolStripMenuItem
        '
        Me.ReadNewsToolStripMenuItem.Name = "ReadNewsToolStripMenuItem"
        resources.ApplyResources(Me.ReadNewsToolStripMenuItem, "ReadNewsToolStripMenuItem")
        '
        'SynchronizeToolStripMenuItem
        '
        Me.SynchronizeToolStripMenuItem.Name = "SynchronizeToolStripMenuItem"
        resources.ApplyResources(Me.SynchronizeToolStripMenuItem, "SynchronizeToolStripMenuItem")
        '
        'WindowsUpdateToolStripMenuItem
        '
        Me.WindowsUpdateToolStripMenuItem.Name = "WindowsUpdateToolStripMenuItem"
        resources.ApplyResources(Me.WindowsUpdateToolStripMenuItem, "WindowsUpdateToolStripMenuItem")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'DiagnosticConnectionProblemToolStripMenuItem
        '
        Me.DiagnosticConnectionProblemToolStripMenuItem.Name = "DiagnosticConnectionProblemToolStripMenuItem"
        resources.ApplyResources(Me.DiagnosticConnectionProblemToolStripMenuItem, "DiagnosticConnectionProblemToolStripMenuItem")
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        '
        'mnInternetOptions
        '
        Me.mnInternetOptions.Name = "mnInternetOptions"
        resources.ApplyResources(Me.mnInternetOptions, "mnInternetOptions")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsAndIndexToolStripMenuItem, Me.TipOfTheDayToolStripMenuItem1, Me.ForNetscapeUsersToolStripMenuItem, Me.OnlineSupportToolStripMenuItem, Me.SendFeedbackToolStripMenuItem, Me.ToolStripMenuItem16, Me.AboutInternetExplorerToolStripMenuItem})
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        '
        'ContentsAndIndexToolStripMenuItem
        '
        Me.ContentsAndIndexToolStripMenuItem.Name = "ContentsAndIndexToolStripMenuItem"
        resources.ApplyResources(Me.ContentsAndIndexToolStripMenuItem, "ContentsAndIndexToolStripMenuItem")
        '
        'TipOfTheDayToolStripMenuItem1
        '
        Me.TipOfTheDayToolStripMenuItem1.Name = "TipOfTheDayToolStripMenuItem1"
        resources.ApplyResources(Me.TipOfTheDayToolStripMenuItem1, "TipOfTheDayToolStripMenuItem1")
        '
        'ForNetscapeUsersToolStripMenuItem
        '
        Me.ForNetscapeUsersToolStripMenuItem.Name = "ForNetscapeUsersToolStripMenuItem"
        resources.ApplyResources(Me.ForNetscapeUsersToolStripMenuItem, "ForNetscapeUsersToolStripMenuItem")
        '
        'OnlineSupportToolStripMenuItem
        '
        Me.OnlineSupportToolStripMenuItem.Name = "OnlineSupportToolStripMenuItem"
        resources.ApplyResources(Me.OnlineSupportToolStripMenuItem, "OnlineSupportToolStripMenuItem")
        '
        'SendFeedbackToolStripMenuItem
        '
        Me.SendFeedbackToolStripMenuItem.Name = "SendFeedbackToolStripMenuItem"
        resources.ApplyResources(Me.SendFeedbackToolStripMenuItem, "SendFeedbackToolStripMenuItem")
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        resources.ApplyResources(Me.ToolStripMenuItem16, "ToolStripMenuItem16")
        '
        'AboutInternetExplorerToolStripMenuItem
        '
        Me.AboutInternetExplorerToolStripMenuItem.Name = "AboutInternetExplorerToolStripMenuItem"
        resources.ApplyResources(Me.AboutInternetExplorerToolStripMenuItem, "AboutInternetExplorerToolStripMenuItem")
        '
        'tlbAddressBar
        '
        resources.ApplyResources(Me.tlbAddressBar, "tlbAddressBar")
        Me.tlbAddressBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblAddress, Me.cmbAddress, Me.btnGo, Me.ToolStripSeparator3, Me.lblLinks, Me.btnLinks})
        Me.tlbAddressBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tlbAddressBar.Name = "tlbAddressBar"
        '
        'lblAddress
        '
        resources.ApplyResources(Me.lblAddress, "lblAddress")
        Me.lblAddress.Name = "lblAddress"
        '
        'cmbAddress
        '
        resources.ApplyResources(Me.cmbAddress, "cmbAddress")
        Me.cmbAddress.Name = "cmbAddress"
        '
        'btnGo
        '
        resources.ApplyResources(Me.btnGo, "btnGo")
        Me.btnGo.Image = My.Resources.Resources.Go
        Me.btnGo.Name = "btnGo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'lblLinks
        '
        resources.ApplyResources(Me.lblLinks, "lblLinks")
        Me.lblLinks.Name = "lblLinks"
        '
        'btnLinks
        '
        Me.btnLinks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnLinks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        resources.ApplyResources(Me.btnLinks, "btnLinks")
        Me.btnLinks.Name = "btnLinks"
        '
        'ToolStripMenuItem25
        '
        resources.ApplyResources(Me.ToolStripMenuItem25, "ToolStripMenuItem25")
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        '
        'ToolStripMenuItem26
        '
        resources.ApplyResources(Me.ToolStripMenuItem26, "ToolStripMenuItem26")
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        '
        'ToolStripMenuItem27
        '
        resources.ApplyResources(Me.ToolStripMenuItem27, "ToolStripMenuItem27")
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        '
        'ToolStripMenuItem28
        '
        resources.ApplyResources(Me.ToolStripMenuItem28, "ToolStripMenuItem28")
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        '
        'InternetStatusBar
        '
        resources.ApplyResources(Me.InternetStatusBar, "InternetStatusBar")
        Me.InternetStatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.InternetStatusBar.Name = "InternetStatusBar"
        '
        'lblStatus
        '
        Me.lblStatus.Image = My.Resources.Resources.webPage
        Me.lblStatus.Name = "lblStatus"
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        '
        'mnuItemWindowsMedia
        '
        Me.mnuItemWindowsMedia.Name = "mnuItemWindowsMedia"
        resources.ApplyResources(Me.mnuItemWindowsMedia, "mnuItemWindowsMedia")
        '
        'mnuItemWindows
        '
        Me.mnuItemWindows.Name = "mnuItemWindows"
        resources.ApplyResources(Me.mnuItemWindows, "mnuItemWindows")
        '
        'mnuItemFreeHotmail
        '
        Me.mnuItemFreeHotmail.Name = "mnuItemFreeHotmail"
        resources.ApplyResources(Me.mnuItemFreeHotmail, "mnuItemFreeHotmail")
        '
        'mnuItemCustomizeLinks
        '
        Me.mnuItemCustomizeLinks.Name = "mnuItemCustomizeLinks"
        resources.ApplyResources(Me.mnuItemCustomizeLinks, "mnuItemCustomizeLinks")
        '
        'conMnuBack
        '
        Me.conMnuBack.Name = "conMnuBack"
        resources.ApplyResources(Me.conMnuBack, "conMnuBack")
        '
        'conMnuForward
        '
        Me.conMnuForward.Name = "conMnuForward"
        resources.ApplyResources(Me.conMnuForward, "conMnuForward")
        '
        'ContextMenuBars
        '
        Me.ContextMenuBars.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnStandardButton, Me.cmnAddressbar, Me.cmnLinks, Me.MenuItem1, Me.cmnLockTheToolbars, Me.cmnCustomize})
        '
        'mnStandardButton
        '
        Me.mnStandardButton.Checked = True
        Me.mnStandardButton.Index = 0
        resources.ApplyResources(Me.mnStandardButton, "mnStandardButton")
        '
        'cmnAddressbar
        '
        Me.cmnAddressbar.Checked = True
        Me.cmnAddressbar.Index = 1
        resources.ApplyResources(Me.cmnAddressbar, "cmnAddressbar")
        '
        'cmnLinks
        '
        Me.cmnLinks.Checked = True
        Me.cmnLinks.Index = 2
        resources.ApplyResources(Me.cmnLinks, "cmnLinks")
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 3
        resources.ApplyResources(Me.MenuItem1, "MenuItem1")
        '
        'cmnLockTheToolbars
        '
        Me.cmnLockTheToolbars.Index = 4
        resources.ApplyResources(Me.cmnLockTheToolbars, "cmnLockTheToolbars")
        '
        'cmnCustomize
        '
        Me.cmnCustomize.Index = 5
        resources.ApplyResources(Me.cmnCustomize, "cmnCustomize")
        '
        'frmInternetMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.tlbAddressBar)
        Me.Controls.Add(Me.ToolBarInternet)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.InternetStatusBar)
        Me.Name = "frmInternetMain"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.pnlSearchField.ResumeLayout(False)
        Me.pnlSearchField.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.pnlTitlesearch.ResumeLayout(False)
        Me.pnlFavorites.ResumeLayout(False)
        Me.pnlFavorites.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlFavoritesTitle.ResumeLayout(False)
        Me.pnlResearch.ResumeLayout(False)
        Me.pnlResearchFill.ResumeLayout(False)
        Me.pnlGetServer.ResumeLayout(False)
        CType(Me.picGetServices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlResearchOption.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlResearchbutton.ResumeLayout(False)
        Me.pnlResearchTitle.ResumeLayout(False)
        Me.pnlResearchTitle.PerformLayout()
        Me.pnlHistory.ResumeLayout(False)
        Me.pnlHistory.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.pnlHistoryTitle.ResumeLayout(False)
        Me.pnlHistoryTitle.PerformLayout()
        Me.pnlMedia.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ToolBarInternet.ResumeLayout(False)
        Me.ToolBarInternet.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tlbAddressBar.ResumeLayout(False)
        Me.tlbAddressBar.PerformLayout()
        Me.InternetStatusBar.ResumeLayout(False)
        Me.InternetStatusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
