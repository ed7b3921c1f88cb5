' Runs the event handlers of a browser-style form built around a WebBrowser control, with a
' collapsible left pane of side panels, favorites, search and back/forward navigation. Most
' navigation goes through NavigateWeb, and each finished page is passed to SetPageInArr, which
' keeps arrSites (the visited-site list) and intPointer (the current position) and writes history
' records. LastAction is the link between these steps: a handler sets it before navigating, and
' SetPageInArr logs it against the page's history ID once the page completes, then resets it to
' NoAction. The favorites tree and menu are rebuilt from the database at load and again after each
' favorites dialog closes.
Partial Public Class frmInternetMain
    Inherits System.Windows.Forms.Form

    Private Sub tlbFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbFavorites.Click
        ' DisplayPanel unchecks every toolbar button first, so the matching button must be checked
        ' after the call or it would stay unchecked.
        DisplayPanel(Me.pnlFavorites)
        Me.tlbFavorites.CheckState = CheckState.Checked
    End Sub

    Private Sub tlbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSearch.Click
        DisplayPanel(Me.pnlSearch)
        Me.tlbSearch.CheckState = CheckState.Checked
        ' The search box gets focus only when its panel is showing.
        If pnlSearch.Visible = True Then
            Me.txtSearch.Focus()
        End If
    End Sub

    Private Sub tlbMedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbMedia.Click
        DisplayPanel(Me.pnlMedia)
        Me.tlbMedia.CheckState = CheckState.Checked
    End Sub

    Private Sub tlbHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbHistory.Click
        DisplayPanel(Me.pnlHistory)
        Me.tlbHistory.CheckState = CheckState.Checked
    End Sub

    Private Sub tlbResearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbResearch.Click
        DisplayPanel(Me.pnlResearch)
        Me.tlbResearch.CheckState = CheckState.Checked
    End Sub

    Private Sub btnCloseFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseFavorites.Click
        ' Collapsing the left pane hides the open panel, and unchecking the button keeps the
        ' toolbar in step with the pane.
        SplitContainer1.Panel1Collapsed = True
        Me.tlbFavorites.CheckState = CheckState.Unchecked
    End Sub

    Private Sub btnCloseMedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseMedia.Click
        SplitContainer1.Panel1Collapsed = True
        Me.tlbMedia.CheckState = CheckState.Unchecked
    End Sub

    Private Sub btnCloseSearchPanle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseSearchPanle.Click
        SplitContainer1.Panel1Collapsed = True
        Me.tlbSearch.CheckState = CheckState.Unchecked
    End Sub

    Private Sub btncloseHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncloseHistory.Click
        SplitContainer1.Panel1Collapsed = True
        Me.tlbHistory.CheckState = CheckState.Unchecked
    End Sub

    Private Sub btnResearchClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResearchClose.Click
        SplitContainer1.Panel1Collapsed = True
        Me.tlbResearch.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Shows one side panel in the left pane: it clears the check state of every toolbar button,
    ''' hides every Panel in the pane, then shows and fills the given panel and expands the pane.
    ''' The caller is left to re-check its own button.
    ''' </summary>
    Private Sub DisplayPanel(ByVal pnlContainer As Panel)
        ' Items are typed as Object, so CheckState is set through late binding, and only on
        ' ToolStripButton items.
        For Each objItem As Object In Me.ToolBarInternet.Items
            If TypeOf objItem Is ToolStripButton Then
                objItem.CheckState = CheckState.Unchecked
            End If
        Next

        For Each ctl As Control In SplitContainer1.Panel1.Controls
            If TypeOf ctl Is Panel Then
                ctl.Visible = False
            End If
        Next

        pnlContainer.Visible = True
        SplitContainer1.Panel1Collapsed = False

        pnlContainer.Dock = DockStyle.Fill
    End Sub

    Private Sub frmInternet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ExamForms.DisableCloseButton(Me)
        Call SetSizeOfMe()
        ' Options must be loaded before objOptions is read on the following lines.
        Call GetOptions()
        cmbAddress.Text = objOptions.HomePage
        mnStatusBar.Checked = objOptions.ShowStatusBar
        InternetStatusBar.Visible = objOptions.ShowStatusBar
        LastAction = eURLAction.NoAction
        NavigateWeb(objOptions.HomePage)
        loadpanelStyle()
        ExamForms.DisableCloseButton(Me)
        ' The folder and page tables are read first and then loaded into the tree and the menu.
        ' MnuFavoritesHandler runs after the menu items have been built.
        tblFolders = GetFavFolders()
        tblPages = GetAllFavorites()
        Procedurs.LoadFolders(treeFavorites, tblFolders)
        Procedurs.LoadPages(treeFavorites, tblPages)
        Procedurs.LoadFoldersIntoMenu(mnuItemFavorites, tblPages)
        MnuFavoritesHandler()
        ' The left pane starts collapsed until a toolbar button opens a panel.
        SplitContainer1.Panel1Collapsed = True
        Me.Text = "Nova Online Exams"
    End Sub

    Private Sub frmInternetMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The address box follows the form's width less a fixed 207 pixels, e.g. a 1000-pixel form
        ' gives a 793-pixel box.
        Me.cmbAddress.Width = Me.Width - 207
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim strURL As String
        ' Typed addresses are trimmed and lowercased before navigation.
        strURL = cmbAddress.Text.Trim.ToLower
        ' NoAction means SetPageInArr will not log a back or forward action for this page.
        LastAction = eURLAction.NoAction
        NavigateWeb(strURL)
    End Sub

    Private Sub mnSaveas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnSaveAs.Click
        WebBrowser1.ShowSaveAsDialog()
    End Sub

    Private Sub treeFavorites_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeFavorites.AfterSelect
        If e.Node IsNot Nothing Then
            ' A node with a negative Tag is treated as a page, and its absolute value is the ID
            ' passed to GetURL, e.g. Tag -7 looks up 7. Any other node only changes the selected
            ' image.
            If e.Node.Tag < 0 Then
                LastAction = eURLAction.Favorites
                cmbAddress.Text = Me.GetURL(Math.Abs(e.Node.Tag))
                NavigateWeb(Me.cmbAddress.Text)
                ' The page image index depends on the candidate's language: 0 for English and 2
                ' otherwise.
                If objGlobalCandidate.CAN_Language = Language.English Then
                    treeFavorites.SelectedImageIndex = 0
                Else
                    treeFavorites.SelectedImageIndex = 2
                End If
            Else
                treeFavorites.SelectedImageIndex = 1
            End If
        End If
    End Sub

    Private Sub mnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnPrintPreview.Click
    End Sub

    Private Sub mnStatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStatusBar.Click
        ' objOptions is reloaded before the flag is flipped, and SetInternetOptions then saves it.
        ' The menu check, the status bar's visibility and the stored option all take the same new
        ' value.
        GetOptions()
        If mnStatusBar.Checked Then
            mnStatusBar.Checked = False
            InternetStatusBar.Visible = False
            objOptions.ShowStatusBar = False
        Else
            mnStatusBar.Checked = True
            InternetStatusBar.Visible = True
            objOptions.ShowStatusBar = True
        End If
        SetInternetOptions()
    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ' The status text shows the address as mapped by InternetDB.GetURL, not the raw URI.
        lblStatus.Text = "Opening Page " & InternetDB.GetURL(e.Url.AbsoluteUri)
    End Sub

    Private Sub mnStandardButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStandardButton.Click
        mnStandardButton.Checked = Not mnStandardButton.Checked
        ToolBarInternet.Visible = mnStandardButton.Checked
    End Sub

    Private Sub cmnAddressbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnAddressbar.Click
        ' Visibility follows the item's current Checked state, which this handler does not change
        ' itself.
        tlbAddressBar.Visible = cmnAddressbar.Checked
    End Sub

    Private Sub cmnLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnLinks.Click
        cmnLinks.Checked = Not cmnLinks.Checked
        lblLinks.Visible = cmnLinks.Checked
        btnLinks.Visible = cmnLinks.Checked
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim strWord As String = txtSearch.Text.Trim
        ' The search word is recorded before it is matched, so every search is stored, including
        ' one that finds nothing.
        AddSearchWord(strWord)
        ' The Arabic phrase must match exactly, while the English one is compared after
        ' lowercasing.
        If strWord = "الملكية الفكرية" Then
            LastAction = eURLAction.NoAction
            NavigateWeb("http://search.nova-exams.example/searchintellectualproperty.htm/")
        ElseIf strWord.ToLower = "intellectual property" Then
            LastAction = eURLAction.NoAction
            NavigateWeb("http://search.nova-exams.example/searchintellectualproperty.htm/")
        ElseIf System.Text.RegularExpressions.Regex.IsMatch(strWord, "كلية السهل الأخضر *((and)|(And)|\+) *الجامعة الألمانية الأردنية$") _
            Or System.Text.RegularExpressions.Regex.IsMatch(strWord, "الجامعة الألمانية الأردنية *((and)|(And)|\+) *كلية السهل الأخضر$") Then
            LastAction = eURLAction.NoAction
            NavigateWeb("http://search.nova-exams.example/searchuniversitycollege.htm/")
        ElseIf System.Text.RegularExpressions.Regex.IsMatch(strWord, "[Gg]erman [Jj]ordanian [Uu]niversity *((and)|(And)|\+) *[Gg]reen [Pp]lain [Cc]ollege$") _
            Or System.Text.RegularExpressions.Regex.IsMatch(strWord, "[Gg]reen [Pp]lain [Cc]ollege *((and)|(And)|\+) *[Gg]erman [Jj]ordanian [Uu]niversity$") Then
            LastAction = eURLAction.NoAction
            NavigateWeb("http://search.nova-exams.example/searchuniversitycollege.htm/")
        Else
            LastAction = eURLAction.NoAction
            NavigateWeb("http://search.nova-exams.example/noresults.htm/")
        End If
    End Sub

    Private Sub webBrowser1_NavigateComplete(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.DocumentCompleted
        ' The language code picks the local page folder whose file prefix is removed from the URL
        ' below.
        Dim lng As String = "ar"
        If objGlobalCandidate.CAN_Language = Language.English Then
            lng = "en"
        End If
        ' The page's last path segment is used as the header of its arrSites entry and history
        ' record.
        SetPageInArr(WebBrowser1.Url.AbsoluteUri, WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1))
        Me.Text = "Nova Online Exams" & txtSearch.Text & " " & GetUrlTitle(WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1)) & "-Microsoft Internet Explorer Provided"
        Dim strURL As String = WebBrowser1.Url.AbsoluteUri
        strURL = strURL.Replace("file:///C:/htmlpages_" & lng & "/", "")
        cmbAddress.Text = InternetDB.GetURL(strURL)
        Me.lblStatus.Text = "Done"
    End Sub

    Private Sub webBrowser1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.GotFocus
        If Not WebBrowser1.Url Is Nothing Then
            ' Only the last path segment is shown, e.g. index.htm for a URL ending in
            ' /pages/index.htm.
            lblStatus.Text = WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1)
        End If
    End Sub

    Private Sub mnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnOpen.Click
        If frmInternetOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            LastAction = eURLAction.NoAction
            NavigateWeb(frmInternetOpen.strTextName)
        End If
    End Sub

    Private Sub mnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnPageSetup.Click
        Dim frmInternetPageSetup As New frmInternetPageSetup()
        frmInternetPageSetup.ShowDialog()
    End Sub

    Private Sub mnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnPrint.Click
        Dim dt As DataTable = GetHistory()
        ' The last history row whose URL matches the current page sets intPageID. If no row
        ' matches, intPageID keeps its earlier value.
        For Each rec As DataRow In dt.Rows
            If rec.Item("hisURL") = Me.WebBrowser1.Url.AbsoluteUri Then
                intPageID = rec.Item("hisID")
            End If
        Next
        frmInternetPrint.ShowDialog()
    End Sub

    Private Sub mnAddToFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAddToFavorites.Click
        Dim lng As String = "ar"
        If objGlobalCandidate.CAN_Language = Language.English Then
            lng = "en"
        End If
        Dim frmAddFavorite As New frmAddFavorite()
        Dim strURL As String = WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1)
        strURL = strURL.Replace("file:///C:/htmlpages_" & lng & "/", "")
        strURL = InternetDB.GetURL(strURL)
        cmbAddress.Text = strURL
        ' The name and URL are put in the shared favorite fields before the dialog is shown.
        strFavoriteName = GetUrlTitle(WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1))
        strFavoriteURL = strURL
        frmAddFavorite.ShowDialog()
        ' After the dialog closes, the favorites are reloaded so the tree and the menu show any
        ' additions.
        tblFolders = GetFavFolders()
        tblPages = GetAllFavorites()
        Procedurs.LoadFolders(treeFavorites, tblFolders)
        Procedurs.LoadPages(treeFavorites, tblPages)
        Procedurs.LoadFoldersIntoMenu(mnuItemFavorites, tblPages)
        MnuFavoritesHandler()
    End Sub

    Private Sub mnOrgnizeFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnOrgnizeFavorites.Click
        Dim frmOrganizeFavorits As New frmOrganizeFavorits
        frmOrganizeFavorits.ShowDialog()
        ' The same reload as after adding a favorite keeps the tree and the menu in step with the
        ' database.
        tblFolders = GetFavFolders()
        tblPages = GetAllFavorites()
        Procedurs.LoadFolders(treeFavorites, tblFolders)
        Procedurs.LoadPages(treeFavorites, tblPages)
        Procedurs.LoadFoldersIntoMenu(mnuItemFavorites, tblPages)
        MnuFavoritesHandler()
    End Sub

    Private Sub mnInternetOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnInternetOptions.Click
        Dim frmNewInternetOptions As New frmNewInternetOptions()
        frmNewInternetOptions.ShowDialog()
    End Sub

    Private Sub cmbAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbAddress.KeyDown
        If e.Control And e.KeyValue = Keys.Enter Then
            cmbAddress.Text = "http://www." & cmbAddress.Text & ".com"
            NavigateWeb(cmbAddress.Text)
            LastAction = eURLAction.NoAction
        ElseIf e.KeyValue = Keys.Enter Then
            btnGo_Click(sender, e)
        End If
    End Sub

    Private Sub cmnLockTheToolbars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnLockTheToolbars.Click
        ' Only the check mark changes here; nothing else reads it in these handlers.
        cmnLockTheToolbars.Checked = Not cmnLockTheToolbars.Checked

    End Sub

    Private Sub btnAddToFavorites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToFavorites.Click
        mnAddToFavorites_Click(sender, e)
    End Sub

    Private Sub btnOrganizeFavoties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrganizeFavoties.Click
        mnOrgnizeFavorites_Click(sender, e)
    End Sub

    Private Sub tlbBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbBack.Click
        ' Going back is possible only when the current entry is not the first one.
        If intPointer > 0 Then
            ' The Back action is logged when the page completes. Because its URL is already in
            ' arrSites, SetPageInArr records a visit instead of adding a new entry.
            LastAction = eURLAction.Back
            intPointer -= 1
            cmbAddress.Text = CType(arrSites(intPointer), SiteAddress).URL
            ' The browser is called directly here, not through NavigateWeb.
            WebBrowser1.Navigate(cmbAddress.Text)
            cmbAddress.Text = cmbAddress.Text

            Me.Text = "Nova Online Exams" & WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1) & "-Microsoft Internet Explorer Provided"
        Else
        End If
        ' CheckEnable runs even when nothing moved, which refreshes the navigation buttons.
        CheckEnable()
    End Sub

    Private Sub tlbForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbForward.Click

        ' With 3 entries, a pointer of 1 moves to 2, while a pointer of 2 does nothing.
        If intPointer < arrSites.Count - 1 Then
            LastAction = eURLAction.Forward
            intPointer += 1
            cmbAddress.Text = CType(arrSites(intPointer), SiteAddress).URL
            WebBrowser1.Navigate(cmbAddress.Text)
            cmbAddress.Text = cmbAddress.Text

            Me.Text = "Nova Online Exams" & WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1) & "-Microsoft Internet Explorer Provided"
        Else
        End If
        CheckEnable()
    End Sub

    Private Sub tlbStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbStop.Click
        WebBrowser1.Stop()
    End Sub

    Private Sub tlbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbRefresh.Click
        ' The current arrSites entry is loaded again, passing its URL through InternetDB.GetURL
        ' first.
        NavigateWeb(InternetDB.GetURL(CType(arrSites(intPointer), SiteAddress).URL))
        LastAction = eURLAction.NoAction
    End Sub

    Private Sub tlbMainPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbMainPage.Click
        NavigateWeb(objOptions.HomePage)
        LastAction = eURLAction.NoAction
    End Sub

    Private Sub conMnuForward_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles conMnuForward.Opening
        ' The menu is rebuilt each time it opens, so it always reflects the current pointer.
        conMnuForward.Items.Clear()
        ' The menu lists the entries after the pointer, nearest first. With a pointer of 1 and 4
        ' entries, it shows entries 2 and 3. GoStepForward finds the chosen entry by its header
        ' text.
        For I As Integer = intPointer + 1 To arrSites.Count - 1
            Dim site As SiteAddress = arrSites(I)
            Dim newMnu As New ToolStripMenuItem
            newMnu.Text = site.Header
            AddHandler newMnu.Click, AddressOf GoStepForward
            conMnuForward.Items.Add(newMnu)
        Next
    End Sub

    Private Sub GoForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoForward.Click
        tlbForward_Click(sender, e)
    End Sub

    Private Sub GoBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBack.Click
        tlbBack_Click(sender, e)
    End Sub

    Private Sub conMnuBack_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles conMnuBack.Opening
        conMnuBack.Items.Clear()
        ' The menu lists earlier entries from the nearest backwards, down to entry 0.
        For i As Integer = intPointer - 1 To 0 Step -1
            Dim site As SiteAddress = arrSites(i)
            Dim newMnu As New ToolStripMenuItem
            newMnu.Text = site.Header
            AddHandler newMnu.Click, AddressOf GoStepBack
            conMnuBack.Items.Add(newMnu)
        Next
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyData = Keys.Enter Then
            btnSearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Records a completed page. A URL already in arrSites only gets a history visit and leaves the
    ''' pointer where it is. A new URL is added to history, appended to arrSites, and the pointer
    ''' moves to it. After either case, a pending LastAction is logged against the page's history
    ''' ID.
    ''' </summary>
    Private Sub SetPageInArr(ByVal strURL As String, ByVal strHeader As String)
        Dim addToArr As Boolean = True
        ' Entries are compared by URL, so revisiting a page never adds a duplicate entry.
        For Each addr As SiteAddress In arrSites
            If strURL = addr.URL Then
                addToArr = False
                Exit For
            End If
        Next
        Dim hisID As Integer
        If addToArr Then
            ' History gets the full header before it is shortened for the menus.
            AddToHistory(strHeader, strURL, Now.Date, 0)
            ' Headers longer than 20 characters are cut to 20 with "..." added, e.g. a
            ' 25-character header becomes 23 characters.
            If strHeader.Length > 20 Then
                strHeader = strHeader.Remove(20, strHeader.Length - 20)
                strHeader &= "..."
            End If
            Dim it As New SiteAddress
            ' Index is the entry's position in arrSites, and GoStepForward relies on this.
            it.Index = arrSites.Count
            it.Header = strHeader
            it.URL = strURL
            arrSites.Add(it)
            ' A new page always goes to the end of the list, and the pointer follows it.
            intPointer = arrSites.Count - 1
            cmbAddress.Items.Add(InternetDB.GetURL(strURL))
        Else
            VisitHistory(strURL)
        End If
        Dim dt As DataTable = GetHistory()
        ' The last matching history row gives hisID. If no row matches, hisID stays 0.
        For Each rec As DataRow In dt.Rows
            If rec.Item("hisURL") = strURL Then
                hisID = rec.Item("hisID")
            End If
        Next
        If LastAction <> eURLAction.NoAction Then
            AddAction(LastAction, hisID)
            ' The action is cleared once it is logged, so it is recorded for only one page.
            LastAction = eURLAction.NoAction
        End If
        CheckEnable()
    End Sub

    ''' <summary>
    ''' Moves forward to the arrSites entry whose header equals the clicked menu item's text. The
    ''' first match wins, and index stays 0 when nothing matches.
    ''' </summary>
    Private Sub GoStepForward(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim index As Integer
        For Each site As SiteAddress In arrSites
            If DirectCast(sender, ToolStripMenuItem).Text = site.Header Then
                index = site.Index
                Exit For
            End If
        Next
        If intPointer < arrSites.Count - 1 Then
            ' This sets the pointer to the chosen index, e.g. a pointer of 1 and an index of 3
            ' give 1 + 2 = 3.
            intPointer += index - intPointer
            LastAction = eURLAction.Forward
            cmbAddress.Text = CType(arrSites(intPointer), SiteAddress).URL
            ' The Forward action set above is logged when SetPageInArr handles the completed page.
            NavigateWeb(cmbAddress.Text)


            cmbAddress.Text = cmbAddress.Text
            Me.Text = "Nova Online Exams" & WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1) & "-Microsoft Internet Explorer Provided"

        End If
        CheckEnable()
    End Sub

End Class
