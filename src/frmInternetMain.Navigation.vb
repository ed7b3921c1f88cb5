Imports System.Text.RegularExpressions

''' <summary>
''' The browser's navigation helpers that the event code in frmInternetMain.EventHandlers.vb calls.
''' </summary>
Partial Public Class frmInternetMain

    ''' <summary>
    ''' Goes to an address. A page on this computer (a file URL such as arrSites keeps, or a
    ''' C:\ path) is opened as it is. A web address is looked up in URLLinks (also with "http://"
    ''' and a closing "/" added), and the page file found there is taken in the candidate's
    ''' language and with or without pictures as the options say: C:\htmlpages_&lt;lang&gt;\
    ''' &lt;page&gt;_&lt;lang&gt;_&lt;true|false&gt;.htm. An unknown address gets the AccessDenied page.
    ''' History, the address box and the title follow in DocumentCompleted.
    ''' </summary>
    Private Sub NavigateWeb(ByVal strURL As String)
        Dim strLang As String = "ar"
        If objGlobalCandidate.CAN_Language = Language.English Then
            strLang = "en"
        End If
        strURL = ("" & strURL).Trim
        If strURL.StartsWith("file:", StringComparison.OrdinalIgnoreCase) OrElse Regex.IsMatch(strURL, "^[A-Za-z]:[\\/]") Then
            WebBrowser1.Navigate(strURL)
            Return
        End If
        If strURL.IndexOf("://") < 0 Then strURL = "http://" & strURL
        Dim strPage As String = InternetDB.GetUrlPath(strURL)
        If strPage.StartsWith("AccessDenied_") AndAlso Not strURL.EndsWith("/") Then strPage = InternetDB.GetUrlPath(strURL & "/")
        ' The page is taken in the candidate's language and with the pictures setting.
        strPage = Regex.Replace(strPage, "_([a-z]{2})_(true|false)\.htm$", "_" & strLang & "_" & objOptions.ShowImages.ToString.ToLower & ".htm", RegexOptions.IgnoreCase)
        WebBrowser1.Navigate("file:///C:/htmlpages_" & strLang & "/" & strPage)
    End Sub

    ''' <summary>Back is possible before the current entry of arrSites, Forward after it.</summary>
    Private Sub CheckEnable()
        tlbBack.Enabled = intPointer > 0
        GoBack.Enabled = tlbBack.Enabled
        tlbForward.Enabled = intPointer < arrSites.Count - 1
        GoForward.Enabled = tlbForward.Enabled
    End Sub

    ''' <summary>
    ''' The mirror of GoStepForward: an item of the Back list (conMnuBack) moves the pointer to
    ''' the entry with that shortened header and goes there, logged as Back.
    ''' </summary>
    Private Sub GoStepBack(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim index As Integer
        For Each site As SiteAddress In arrSites
            If DirectCast(sender, ToolStripMenuItem).Text = site.Header Then
                index = site.Index
                Exit For
            End If
        Next
        If intPointer > 0 Then
            intPointer -= intPointer - index
            LastAction = eURLAction.Back
            cmbAddress.Text = CType(arrSites(intPointer), SiteAddress).URL
            NavigateWeb(cmbAddress.Text)
            Me.Text = "Nova Online Exams" & WebBrowser1.Url.Segments(WebBrowser1.Url.Segments.Length - 1) & "-Microsoft Internet Explorer Provided"
        End If
        CheckEnable()
    End Sub

    ''' <summary>The favURL of the favorite intID, from tblPages; "" when it is not there.</summary>
    Private Function GetURL(ByVal intID As Integer) As String
        For Each myRow As DataRow In tblPages.Rows
            If myRow("favID") = intID Then
                Return myRow("favURL")
            End If
        Next
        Return ""
    End Function

    ''' <summary>Full screen width, above frmQuestion (as the mail window).</summary>
    Private Sub SetSizeOfMe()
        Me.Location = New Point(0, 0)
        Me.Width = My.Computer.Screen.Bounds.Width
        Me.Height = My.Computer.Screen.Bounds.Height - frmQuestion.Height - 30
    End Sub

    ''' <summary>
    ''' The side panels fill the bar and start hidden (DisplayPanel shows one at a time); for an
    ''' Arabic candidate the favorites and history trees read right to left.
    ''' </summary>
    Private Sub loadpanelStyle()
        For Each ctl As Control In SplitContainer1.Panel1.Controls
            If TypeOf ctl Is Panel Then
                ctl.Dock = DockStyle.Fill
                ctl.Visible = False
            End If
        Next
        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            treeFavorites.RightToLeft = Windows.Forms.RightToLeft.Yes
            treeFavorites.RightToLeftLayout = True
            trHistory.RightToLeft = Windows.Forms.RightToLeft.Yes
            trHistory.RightToLeftLayout = True
        End If
    End Sub

    ''' <summary>
    ''' Joins the favorite items that LoadFoldersIntoMenu put after the four fixed items of the
    ''' Favorites menu (Tag = favURL) to mnuFavoritePage_Click.
    ''' </summary>
    Private Sub MnuFavoritesHandler()
        For I As Integer = 4 To mnuItemFavorites.DropDownItems.Count - 1
            AddHandler mnuItemFavorites.DropDownItems(I).Click, AddressOf mnuFavoritePage_Click
        Next
    End Sub

    Private Sub mnuFavoritePage_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        LastAction = eURLAction.Favorites
        cmbAddress.Text = CStr(DirectCast(sender, ToolStripItem).Tag)
        NavigateWeb(cmbAddress.Text)
    End Sub

    Private Sub CustomizeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomizeToolStripMenuItem.Click, cmnCustomize.Click
        frmCustomizeInternetToolbar.ShowDialog()
    End Sub

End Class
