' Stores and reads a browser's favorites, favorite folders, history, printed pages, options, page
' setup, URL actions, search words and URL link mappings through DBClass, using the connection
' named by strGlobalInternetDNS. Each SQL statement is built as text, with string values passed
' through SqlText. Folders form a hierarchy: each row's parent ID points at another folder, and 0
' means top level. Recursive helpers walk that hierarchy both in the database and in a TreeView.
' Procedurs fills menus and trees from the tables the getters return, and several methods read the
' shared objOptions and objGlobalCandidate for the current options and language.
Imports System.IO
Imports JalriRix.TORVATEC.DataAccessLayer

Public Class InternetDB
    ''' <summary>
    ''' Column names grouped by table; the queries below write their column names as literals rather
    ''' than using these constants, so a renamed column has to be changed in both places.
    ''' </summary>
    Public Class FieldsName
        ' Fav
        Public Const FavotiteID As String = "favID"
        Public Const FavoriteHeader As String = "favHeader"
        Public Const FovoriteURL As String = "favURL"
        Public Const FavoriteParentFolder As String = "favParentFolder"
        ' FavFolder
        Public Const FavFolderID As String = "fldID"
        Public Const FavFolderName As String = "fldName"
        Public Const FavParentID As String = "fldParentID"
        ' Options
        Public Const OptionID As String = "optID"
        Public Const OptHomePage As String = "optHomePage"
        Public Const OptShowImages As String = "optShowImages"
        Public Const optStatusBar As String = "optStatusBar"
        ' PageSetup
        Public Const pageID As String = "pagID"
        Public Const PageHeader As String = "pagHeader"
        Public Const PageTail As String = "pagTail"
        Public Const PageHorizental As String = "pagHorizantal"
        'History
        Public Const HisyID As String = "hisID"
        Public Const HisHeader As String = "hisHeader"
        Public Const HisyURL As String = "hisURL"
        Public Const HisLastDate As String = "hisLastDate"
        Public Const HisVisited As String = "hisVisited"
        ' PrepeartPage
        Public Const prtPageID As String = "prtID"
        Public Const prtPageHeader As String = "prtHeader"
        Public Const prtPageFooter As String = "prtFooter"
         ''' <summary>
         ''' PrintedPages keeps its page reference in a column named hisID, the same name History
         ''' uses, which is the column PrintPage inserts intPage into.
         ''' </summary>
         Public Const prtPage As String = "hisID"
         Public Const prtHoizental As String = "prtHoizental"
        'Action
        Public Const ActionID As String = "pac_id"
        Public Const ActionHistID As String = "pac_his_id"
        Public Const Action As String = "pac_action"
        'SchHis
        Public Const schWordID As String = "schID"
        Public Const schWord As String = "schWord"
        'URLLinks
        Public Const UrlLink As String = "Url"
        Public Const UrlAlternative As String = "AUrl"
        Public Const UrlLocationName As String = "urlLocationName"
    End Class

    ''' <summary>
    ''' CheckMoveDistination sets this to True and returns it as its result; nothing in this class
    ''' sets it back to False, so it must be reset to False before each check or an earlier True
    ''' carries over.
    ''' </summary>
    Public Shared bolFlag As Boolean = False

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, e.g. it's
    ''' becomes it''s; integer arguments elsewhere are concatenated directly since they hold no
    ''' quotes.
    ''' </summary>
    Private Shared Function SqlText(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function

    ''' <summary>
    ''' A favParentFolder of 0 marks a top-level favorite, which is how LoadPages places it in the
    ''' tree.
    ''' </summary>
    Public Shared Function GetAllFavorites() As DataTable
        Dim strquery As String = "select * from favorites"
        Dim dt As DataTable
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        Return dt
    End Function
    ''' <summary>
    ''' Moving a favorite to another folder is done by passing the new folder ID as intParentID; if
    ''' no row has favID = intID the statement changes nothing.
    ''' </summary>
    Public Shared Sub UpdateFavorite(ByVal intID As Integer, ByVal strHeader As String, ByVal strURL As String, _
                                 ByVal intParentID As Integer)
        Dim strquery As String
        strquery = "Update favorites set favHeader = '" & SqlText(strHeader) & "',favURL = '" & SqlText(strURL) & "'," & _
                    "favParentFolder  =  " & intParentID & " Where favID = " & intID
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    Public Shared Sub AddFavorite(ByVal strHeader As String, ByVal strURL As String, ByVal intParentFolder As Integer)
        Dim strquery As String
        strquery = "INSERT INTO favorites ( favHeader, favURL, favParentFolder)" & _
                                "VALUES ('" & SqlText(strHeader) & "','" & SqlText(strURL) & "'," & intParentFolder & ")"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    Public Shared Sub DeleteFavorite(ByVal intID As Integer)
        Dim strquery As String
        strquery = "delete from favorites where favID=" & intID
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    ''' <summary>
    ''' Removes only favorites directly inside folder intFldID; DeleteSubFolders calls it once per
    ''' descendant folder to clear the deeper levels.
    ''' </summary>
    Public Shared Sub DeleteSubFavorites(ByVal intFldID As Integer)
        Dim strquery As String
        strquery = "delete from favorites where favParentFolder=" & intFldID
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    Public Shared Function GetHistory() As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from History"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)

        Return dt
    End Function
    ''' <summary>
    ''' The date is concatenated using its default string conversion, so the text sent to the
    ''' database follows the current culture's date format.
    ''' </summary>
    Public Shared Sub AddToHistory(ByVal strHeader As String, ByVal strURL As String, _
                                    ByVal datLastDate As Date, ByVal intVisited As Integer)
        Dim strquery As String
        strquery = "INSERT INTO History ( hisHeader, hisURL, hisLastDate, hisVisited)" & _
                                "VALUES ('" & SqlText(strHeader) & "','" & SqlText(strURL) & "','" & datLastDate & "'," & intVisited & ")"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    ''' <summary>
    ''' Bumps the visit count of the history row for strURL and sets its last date to today, with
    ''' the time dropped. A matching row must exist because Rows(0) is read without checking the
    ''' count; new URLs go through AddToHistory first, and if several rows match, the first one
    ''' returned is updated.
    ''' </summary>
    Public Shared Sub VisitHistory(ByVal strURL As String)
        Dim strquery As String
        strquery = "select * from History Where hisURL = '" & SqlText(strURL) & "'"
        Dim dt As DataTable = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        Dim intID As Integer, intVisited As Integer
        intID = dt.Rows(0)("hisID")
        intVisited = dt.Rows(0)("hisVisited") + 1
        strquery = "Update History set hisLastDate = '" & Now.Date & "',hisVisited = " & _
                        intVisited & " Where hisID = " & intID
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    ''' <summary>
    ''' Returns the first column of the first History row whose header starts with the page's base
    ''' name, or 0 when none matches or anything throws. For example, with English active,
    ''' "Home_en_true.htm" is cut to "Home" and matched with hisHeader like 'Home' + '%'. Any % or _
    ''' left in the name acts as a LIKE wildcard.
    ''' </summary>
    Public Shared Function GetHistoryPageID(ByVal strLocationName As String) As Integer
        Try
            Dim strLang As String = "en"
            If objGlobalCandidate.CAN_Language = Language.Arabic Then
                strLang = "ar"
            End If
            ' Both suffixes are removed because the image setting is part of a local page's file
            ' name, as GetUrlPath builds it as _<lang>_<showimages>.htm.
            strLocationName = strLocationName.Replace("_" & strLang & "_true.htm", "")
            strLocationName = strLocationName.Replace("_" & strLang & "_false.htm", "")
            Dim strsql As String = "select * from History Where hisHeader like '" & _
                                        SqlText(strLocationName) & "' + '%'"
            Dim dtPages As DataTable = DBClass.ExecuteSelect(strsql, strGlobalInternetDNS)
            If dtPages.Rows.Count = 0 Then Return 0
            Return dtPages.Rows(0)(0)
        Catch ex As Exception
            Return 0
        End Try

    End Function
    Public Shared Function GetPrintedPages() As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from PrintedPages"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)

        Return dt
    End Function
    ''' <summary>
    ''' bolHorizental is concatenated as the text True or False, VB's string form of a Boolean.
    ''' </summary>
    Public Shared Sub PrintPage(ByVal strPageHeader As String, ByVal strPageFooter As String, ByVal intPage As Integer, ByVal bolHorizental As Boolean)
        Dim strquery As String
        strquery = "INSERT INTO PrintedPages ( prtHeader, prtFooter, hisID, prtHoizental)" & _
                                "VALUES ('" & SqlText(strPageHeader) & "','" & SqlText(strPageFooter) & "'," & intPage & " ," & bolHorizental & ")"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    Public Shared Function GetFavFolders() As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from favFolders"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)

        Return dt
    End Function
    ''' <summary>
    ''' Returns the largest folder ID, e.g. 7 when the folders are 1, 3 and 7.
    ''' </summary>
    Public Shared Function GetLastFolders() As Integer
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select max(fldID) from favFolders"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        Return dt.Rows(0)(0)
    End Function
    ''' <summary>
    ''' Passing 0 as intParentFolder creates a top-level folder, matching how LoadFolders treats
    ''' fldParentID 0.
    ''' </summary>
    Public Shared Sub CreateNewFolder(ByVal strFolderName As String, ByVal intParentFolder As Integer)
        Dim strquery As String
        strquery = "INSERT INTO favFolders ( fldName, fldParentID)VALUES ('" & SqlText(strFolderName) & "'," & intParentFolder & ")"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    ''' <summary>
    ''' Changing intParentID moves the folder; CheckMoveDistination tells whether a destination lies
    ''' beneath the folder being moved.
    ''' </summary>
    Public Shared Sub UpdateFolder(ByVal intID As Integer, ByVal strName As String, ByVal intParentID As Integer)
        Dim strquery As String
        strquery = "Update favFolders set fldName = '" & SqlText(strName) & "',fldParentID = " & _
                                intParentID & " Where fldID=" & intID
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    Public Shared Sub DeleteOneFolder(ByVal intID As Integer)
        Dim strquery As String
        strquery = "Delete from favFolders where fldID=" & intID
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)

    End Sub
    ''' <summary>
    ''' Deletes every folder below intID depth-first: for each child it first clears that child's
    ''' own subtree, then its favorites, then its row. Folder intID and its own favorites stay; the
    ''' caller removes them with DeleteSubFavorites and DeleteOneFolder. For example, with folders 1
    ''' &gt; 2 &gt; 3, DeleteSubFolders(1) reaches 3 through 2, deletes 3's favorites and row, then
    ''' 2's favorites and row.
    ''' </summary>
    Public Shared Sub DeleteSubFolders(ByVal intID As Integer)
        Dim strquery As String, dt As DataTable
        strquery = "select * from favFolders where fldParentID=" & intID
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        Dim I As DataRow
        For Each I In dt.Rows
            If dt.Rows.Count <> 0 Then
                DeleteSubFolders(I(0))
                DeleteSubFavorites(I(0))
                DeleteOneFolder(I(0))
            Else
                DeleteOneFolder(I(0))
                DeleteSubFavorites(I(0))
            End If

        Next
    End Sub
    ''' <summary>
    ''' Loads the first InternetOptions row into objOptions, so the table must hold at least one
    ''' row; concatenating with "" turns a null home page into an empty string.
    ''' </summary>
    Public Shared Sub GetOptions()
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from InternetOptions"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        With objOptions
            .HomePage = "" & dt.Rows(0)("optHomePage")
            .ShowImages = dt.Rows(0)("optShowImages")
            .ShowStatusBar = dt.Rows(0)("optStatusBar")
        End With
    End Sub
    ''' <summary>
    ''' Copies objOptions into the first InternetOptions row and saves it through the same adapter
    ''' that was passed to ExecuteSelect.
    ''' </summary>
    Public Shared Sub SetInternetOptions()
        Dim Dr As DataRow
        Dim strcode As String = "select * from InternetOptions"
        Dim dta As New System.Data.OleDb.OleDbDataAdapter
        Dim dt As DataTable = DBClass.ExecuteSelect(dta, strcode, strGlobalInternetDNS)
        Dr = dt.Rows(0)
        With objOptions
            Dr("optHomePage") = .HomePage
            Dr("optShowImages") = .ShowImages
            Dr("optStatusBar") = .ShowStatusBar
        End With

        ' OleDbCommandBuilder derives the UPDATE from the adapter's select command, so the
        ' selected columns must let it identify the row, e.g. through a primary key.
        Dim dtcmd As New System.Data.OleDb.OleDbCommandBuilder(dta)
        dta.UpdateCommand = dtcmd.GetUpdateCommand
        dta.Update(dt)
        dta = Nothing
        ' Runs after Update, so it only empties the local DataTable and does not delete anything
        ' in the database.
        dt.Rows.Clear()
    End Sub
    Public Shared Function GetPageSetup() As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from PageSetup"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        Return dt
    End Function
    ''' <summary>
    ''' Only the row with pagID = 1 is written, so PageSetup must already contain that row or the
    ''' update changes nothing.
    ''' </summary>
    Public Shared Sub SetPageSetup(ByVal strPagHeader As String, ByVal strPageTail As String, _
                                ByVal bolHorizental As Boolean)
        Dim strquery As String
        strquery = "Update PageSetup set pagHeader = '" & SqlText(strPagHeader) & "',pagTail = '" & _
                        SqlText(strPageTail) & "',pagHorizantal=" & bolHorizental & " Where pagID = 1"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    Public Shared Function GetAction() As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from URLAction"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)

        Return dt
    End Function
    Public Shared Function GetActionByHistID(ByVal intHistID As Integer) As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from URLAction Where pac_his_id = " & intHistID
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)

        Return dt
    End Function
    ''' <summary>
    ''' The enum is concatenated as its underlying number, so pac_action holds numeric codes.
    ''' </summary>
    Public Shared Sub AddAction(ByVal Action As eURLAction, ByVal intHistID As Integer)
        Dim strquery As String
        strquery = "INSERT INTO URLAction ( pac_action, pac_his_id)VALUES (" & _
                    Action & "," & intHistID & ")"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    Public Shared Function GetSearchHistory() As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from SearchHistory"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)

        Return dt
    End Function
    ''' <summary>
    ''' Each call inserts a new row, so searching the same word twice stores it twice as far as this
    ''' statement goes.
    ''' </summary>
    Public Shared Sub AddSearchWord(ByVal strWord As String)
        Dim strquery As String
        strquery = "INSERT INTO SearchHistory ( schWord) VALUES ('" & SqlText(strWord) & "')"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    ''' <summary>
    ''' GetUrlPath, GetURL and GetUrlTitle reread this whole table on every call and scan it row by
    ''' row.
    ''' </summary>
    Public Shared Function GetAllUrlLinks() As DataTable
        Dim strquery As String
        Dim dt As DataTable
        strquery = "select * from URLLinks"
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        Return dt
    End Function
    ''' <summary>
    ''' urlLocationName is not filled here, although GetUrlTitle reads it.
    ''' </summary>
    Public Shared Sub AddUrlLinks(ByVal StrUrl As String, ByVal StrAUrl As String)
        Dim strquery As String
        strquery = "Insert INTO URLLinks ( Url, AUrl)VALUES ('" & SqlText(StrUrl) & "','" & SqlText(StrAUrl) & "')"
        DBClass.ExecuteNoneQuery(strquery, strGlobalInternetDNS)
    End Sub
    ''' <summary>
    ''' Maps a URL to its local page name by finding the first URLLinks row whose Url equals strURL
    ''' exactly. With no match it builds the access-denied page for the current language and image
    ''' setting, e.g. Arabic with ShowImages converting to False gives "AccessDenied_ar_false.htm".
    ''' </summary>
    Public Shared Function GetUrlPath(ByVal strURL As String) As String
        Dim dtc As DataTable = GetAllUrlLinks()
        Dim r As DataRow
        For Each r In dtc.Rows
            If r("Url") = strURL Then
                Return r("AUrl")
            End If
        Next
        Return "AccessDenied_" & If(objGlobalCandidate.CAN_Language = Language.Arabic, "ar", "en") & "_" & objOptions.ShowImages.ToString.ToLower & ".htm"

    End Function
    Public Shared Function GetURL(ByVal strLocationName As String) As String
        Dim strLang As String = "en"
        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            strLang = "ar"
        End If
        strLocationName = strLocationName.Replace("file:///C:/htmlPages_" & strLang & "/", "")
        strLocationName = strLocationName.Replace("C:\htmlpages_" & strLang & "\", "")
        Dim dtc As DataTable = GetAllUrlLinks()
        Dim r As DataRow
        For Each r In dtc.Rows
            If r("AUrl") = strLocationName Then
                Return r("Url")
            End If
        Next
        Return strLocationName
    End Function
    ''' <summary>
    ''' No prefix is stripped here, so the caller passes a bare file name as stored in AUrl; unknown
    ''' names come back unchanged.
    ''' </summary>
    Public Shared Function GetUrlTitle(ByVal strLocationName As String) As String
        Dim dtc As DataTable = GetAllUrlLinks()
        Dim r As DataRow
        For Each r In dtc.Rows
            If r("AUrl") = strLocationName Then
                Return r("urlLocationName")
            End If
        Next
        Return strLocationName
    End Function
    ''' <summary>
    ''' Compares two page names while ignoring the current language's image suffix, e.g.
    ''' "Help_en_true.htm" and "Help_en_false.htm" both become "Help.htm" and compare equal.
    ''' Suffixes of the other language are kept, so with English active an "_ar_" name never equals
    ''' an "_en_" one.
    ''' </summary>
    Public Shared Function strCompair(ByVal strOne As String, ByVal strTow As String) As Boolean
        Dim strLang As String = "en"
        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            strLang = "ar"
        End If
        strOne = strOne.Replace("_" & strLang & "_true", "")
        strOne = strOne.Replace("_" & strLang & "_false", "")
        strTow = strTow.Replace("_" & strLang & "_true", "")
        strTow = strTow.Replace("_" & strLang & "_false", "")
        Return strOne = strTow
    End Function
    ''' <summary>
    ''' Walks all descendants of intMovedFolder recursively and sets bolFlag when any of them is
    ''' intDistinationFolder. The moved folder itself is not compared, only folders beneath it.
    ''' Example: with folders 1 &gt; 2 &gt; 3, checking 1 against 3 recurses into 2, finds 3 and
    ''' returns True.
    ''' </summary>
    Public Shared Function CheckMoveDistination(ByVal intMovedFolder As Integer, _
                            ByVal intDistinationFolder As Integer) As Boolean
        Dim strquery As String, dt As DataTable
        strquery = "select * from favFolders where fldParentID=" & intMovedFolder
        dt = DBClass.ExecuteSelect(strquery, strGlobalInternetDNS)
        Dim I As DataRow
        For Each I In dt.Rows
            If dt.Rows.Count <> 0 Then
                If I(0) = intDistinationFolder Then
                    bolFlag = True
                End If
                CheckMoveDistination(I(0), intDistinationFolder)
            Else
                If I(0) = intDistinationFolder Then
                    bolFlag = True
                End If
            End If
        Next
        Return bolFlag
    End Function

    ''' <summary>
    ''' Searches the whole tree for a node whose Tag equals intID, taking top-level nodes in order
    ''' and descending through GetChiledNode. With no match it returns a new detached TreeNode, so
    ''' nodes added to it never appear in the tree. Page nodes carry negated IDs, so for positive
    ''' IDs a page is never mistaken for a folder.
    ''' </summary>
    Public Shared Function GetParentNode(ByVal intID As Integer, ByVal Tree As TreeView) As TreeNode
        Dim nodeParent As New TreeNode
        For Each node As TreeNode In Tree.Nodes
            If node.GetNodeCount(True) > 0 Then
                If node.Tag = intID Then
                    nodeParent = node
                    Exit For
                End If
                GetChiledNode(node, intID, nodeParent)
            Else
                If node.Tag = intID Then
                    nodeParent = node
                    Exit For
                End If

            End If
        Next
        Return nodeParent
    End Function
    ''' <summary>
    ''' reNode is ByRef so the match reaches GetParentNode; the scan goes on after a hit, so the
    ''' last matching node in depth-first order wins.
    ''' </summary>
    Private Shared Sub GetChiledNode(ByVal Nodes As TreeNode, ByVal intID As Integer, ByRef reNode As TreeNode)
        For Each node As TreeNode In Nodes.Nodes
            If node.GetNodeCount(True) > 0 Then
                If node.Tag = intID Then
                    reNode = node
                End If
                GetChiledNode(node, intID, reNode)
            Else
                If node.Tag = intID Then
                    reNode = node
                End If
            End If
        Next

    End Sub

    Public class Procedurs

        ''' <summary>
        ''' Keeps the first four menu items and rebuilds the rest, e.g. with 7 items it removes
        ''' indices 6, 5 and 4. Each favorite then becomes one item whose Tag holds its URL.
        ''' </summary>
        Public Shared Sub LoadFavoritesInMenu(ByVal mnuFavorites As MenuItem, ByVal tblFavorites As DataTable)
            For I As Integer = mnuFavorites.MenuItems.Count - 1 To 4 Step -1
                mnuFavorites.MenuItems.RemoveAt(I)
            Next
            Dim item As DataRow, mnuItem As MenuItem
            For Each item In tblFavorites.Rows
                mnuItem = mnuFavorites.MenuItems.Add(item("favHeader"))
                mnuItem.Tag = item("favURL")
            Next

        End Sub
        ''' <summary>
        ''' Builds the tree from the flat folder rows in table order, tagging each node with its
        ''' fldID. A child row must come after its parent's row; otherwise GetParentNode returns a
        ''' detached node and the child is lost from view.
        ''' </summary>
        Public Shared Sub LoadFolders(ByVal treeFolders As TreeView, ByVal tblFolders As DataTable)
            treeFolders.Nodes.Clear()
            Dim Folder As TreeNode, Sfolder As TreeNode, subFolder As TreeNode
            For I As Integer = 0 To tblFolders.Rows.Count - 1
                If tblFolders.Rows(I)("fldParentID") = 0 Then
                    Folder = New TreeNode
                    Folder = treeFolders.Nodes.Add(tblFolders.Rows(I)("fldName"))
                    Folder.Tag = tblFolders.Rows(I)("fldID")
                    Folder.ImageIndex = 1
                Else
                    SFolder = New TreeNode
                    SFolder = InternetDB.GetParentNode(tblFolders.Rows(I)("fldParentID"), treeFolders)
                    subFolder = SFolder.Nodes.Add(CStr(tblFolders.Rows(I)("fldName")))
                    subFolder.Tag = tblFolders.Rows(I)("fldID")
                    subFolder.ImageIndex = 1
                End If
            Next
            If Not treeFolders.GetNodeCount(True) Then
                treeFolders.ExpandAll()
            End If
            If treeFolders.GetNodeCount(True) <> 0 Then
                treeFolders.SelectedNode = treeFolders.Nodes(0)
            End If
        End Sub
        ''' <summary>
        ''' Reads favHeader and favURL, so it expects favorite rows such as those from
        ''' GetAllFavorites. The loop runs C - 4 times and removes the last item each time, e.g. 9
        ''' items lose 5 and keep 4; with fewer than 5 items nothing is removed.
        ''' </summary>
        Public Shared Sub LoadFoldersIntoMenu(ByVal mnuItemFavorites As ToolStripMenuItem, _
                                                    ByVal tblFolders As DataTable)
            Dim C As Integer = mnuItemFavorites.DropDownItems.Count
            For I As Integer = 5 To C
                mnuItemFavorites.DropDownItems.RemoveAt(mnuItemFavorites.DropDownItems.Count - 1)
            Next
            Dim mnuItem As ToolStripMenuItem
            For Each item As DataRow In tblFolders.Rows
                mnuItem = mnuItemFavorites.DropDownItems.Add(item("favHeader"))
                mnuItem.Tag = item("favURL")
                mnuItem.Image = My.Resources.webPage
            Next
        End Sub
        ''' <summary>
        ''' Adds favorites under the folder nodes that LoadFolders built, using image 0 where
        ''' folders use 1. The tree is not cleared here, so this runs after LoadFolders on the same
        ''' tree.
        ''' </summary>
        Public Shared Sub LoadPages(ByVal treeFolders As TreeView, ByVal tblPages As DataTable)
            Dim Folder As TreeNode, Sfolder As TreeNode, subFolder As TreeNode
            For I As Integer = 0 To tblPages.Rows.Count - 1
                If tblPages.Rows(I)("favParentFolder") = 0 Then
                    Folder = New TreeNode
                    Folder = treeFolders.Nodes.Add(tblPages.Rows(I)("favHeader"))
                    ' Negating the ID separates page tags from folder tags, e.g. favID 12 gives
                    ' Tag -12.
                    Folder.Tag = -1 * CInt(tblPages.Rows(I)("favID"))
                    Folder.ImageIndex = 0
                Else
                    SFolder = New TreeNode
                    SFolder = InternetDB.GetParentNode(tblPages.Rows(I)("favParentFolder"), treeFolders)
                    subFolder = SFolder.Nodes.Add(CStr(tblPages.Rows(I)("favHeader")))
                    subFolder.Tag = -1 * CInt(tblPages.Rows(I)("favID"))
                    subFolder.ImageIndex = 0
                End If
            Next
            If Not treeFolders.GetNodeCount(True) Then
                treeFolders.ExpandAll()
            End If
            If treeFolders.GetNodeCount(True) <> 0 Then
                treeFolders.SelectedNode = treeFolders.Nodes(0)
            End If
        End Sub

    End Class
End Class
