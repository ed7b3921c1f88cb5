Imports System.Data.OleDb

''' <summary>
''' Data access for the simulated Outlook Express: the mail database named by strGlobalOutlookDNS
''' (set by Part_15/Part_30). Mail: Messages, Folders (fld_ID 2 Outlook Express, 3 Local Folders,
''' 4 Inbox, 5 Outbox, 6 Sent Items, 7 Delete Items, 8 Drafts, user folders above 8), Layout,
''' Tips, Menus, Accounts. Address book: Contacts with Emails, NetMeetings, Children and
''' DigitalIDs, AddressFolders (1 and 2 fixed) and ContactGroups. Values always go in as
''' parameters. All members are Shared; the parameterless constructor is there for callers that
''' work through an instance.
''' </summary>
Public Class OutlookDB

    ''' <summary>Image index (imgListFolders) of a folder the user makes.</summary>
    Private Const UserFolderImage As Integer = 7
    Private Shared dtMenus As DataTable

    Public Sub New()
    End Sub

#Region " Helpers "

    Private Shared Function Query(ByVal strSql As String, ByVal ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using cn As New OleDbConnection(strGlobalOutlookDNS), cmd As New OleDbCommand(strSql, cn)
            For Each v As Object In values
                cmd.Parameters.AddWithValue("?", If(v, DBNull.Value))
            Next
            Using da As New OleDbDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Private Shared Sub Execute(ByVal strSql As String, ByVal ParamArray values() As Object)
        Using cn As New OleDbConnection(strGlobalOutlookDNS), cmd As New OleDbCommand(strSql, cn)
            For Each v As Object In values
                cmd.Parameters.AddWithValue("?", If(v, DBNull.Value))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first column of the first row as an Integer; 0 when empty or Null.</summary>
    Private Shared Function Scalar(ByVal strSql As String, ByVal ParamArray values() As Object) As Integer
        Dim dt As DataTable = Query(strSql, values)
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return 0
        Return CInt(dt.Rows(0)(0))
    End Function

#End Region

#Region " Messages "

    Public Shared Function getMessages(ByVal intFolderID As Integer) As DataTable
        Return Query("SELECT * FROM Messages WHERE msgFolder = ? ORDER BY msgID", intFolderID)
    End Function

    Public Shared Function GetUnreadedMessages(ByVal intFolderID As Integer) As DataTable
        Return Query("SELECT * FROM Messages WHERE msgFolder = ? AND msgRead = ?", intFolderID, False)
    End Function

    Public Shared Function GetOneMessage(ByVal intMsgID As Integer) As DataTable
        Return Query("SELECT * FROM Messages WHERE msgID = ?", intMsgID)
    End Function

    ''' <summary>Messages whose To field holds the address, the latest first.</summary>
    Public Shared Function GetOneMessageByTo(ByVal strAddress As String) As DataTable
        Return Query("SELECT * FROM Messages WHERE msgTo LIKE ? ORDER BY msgID DESC", "%" & strAddress.Trim & "%")
    End Function

    Public Shared Sub ReadMsg(ByVal intMsgID As Integer)
        Execute("UPDATE Messages SET msgRead = ? WHERE msgID = ?", True, intMsgID)
    End Sub

    Public Shared Sub MarkAsUnread(ByVal intMsgID As Integer)
        Execute("UPDATE Messages SET msgRead = ? WHERE msgID = ?", False, intMsgID)
    End Sub

    ''' <summary>From Delete Items (bolPermanent) the message is gone; from any other folder it
    ''' moves to Delete Items (7).</summary>
    Public Shared Sub DeleteMsg(ByVal intMsgID As Integer, ByVal bolPermanent As Boolean)
        If bolPermanent Then
            Execute("DELETE FROM Messages WHERE msgID = ?", intMsgID)
        Else
            MoveMsg(intMsgID, 7)
        End If
    End Sub

    Public Shared Sub MoveMsg(ByVal intMsgID As Integer, ByVal intFolderID As Integer)
        Execute("UPDATE Messages SET msgFolder = ? WHERE msgID = ?", intFolderID, intMsgID)
    End Sub

    ''' <summary>Moves the message to the folder with that name; nothing happens when there is none.</summary>
    Public Shared Sub ChangeMsgFolder(ByVal strFolderName As String, ByVal intMsgID As Integer)
        Dim dt As DataTable = Query("SELECT fld_ID FROM Folders WHERE fld_Name = ?", strFolderName)
        If dt.Rows.Count > 0 Then MoveMsg(intMsgID, CInt(dt.Rows(0)("fld_ID")))
    End Sub

    ''' <summary>Stores a message; From and Account are the mail account's when bolOwn.</summary>
    Private Shared Sub InsertMsg(ByVal bolOwn As Boolean, ByVal strTo As String, ByVal strAttachment As String,
                                 ByVal intFolderID As Integer, ByVal strBody As String, ByVal strSubject As String)
        Dim strFrom As Object = Nothing, strAccount As Object = Nothing
        If bolOwn Then
            Dim dtAccount As DataTable = Query("SELECT * FROM Accounts ORDER BY acc_ID")
            If dtAccount.Rows.Count > 0 Then
                strFrom = dtAccount.Rows(0)("acc_Email")
                strAccount = dtAccount.Rows(0)("acc_Name")
            End If
        End If
        Dim objAttachment As Object = If(String.IsNullOrEmpty(strAttachment), Nothing, strAttachment)
        Dim strSize As String = Math.Max(1, CInt(Math.Ceiling(Len(strBody) / 1024.0))) & "KB"
        Execute("INSERT INTO Messages (msgFrom, msgTo, msgSubject, msgBody, msgAttachment, msgFolder, msgRead, " &
                "msgIsForwarded, msgIsReplayed, msgAccount, msgSize, msgSent) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                strFrom, strTo, strSubject, strBody, objAttachment, intFolderID, True, False, False, strAccount, strSize, Now)
    End Sub

    ''' <summary>A copy into the folder; the caller hands no sender, so From stays empty.</summary>
    Public Shared Sub CopyMsg(ByVal strTo As String, ByVal strAttachment As String, ByVal intFolderID As Integer,
                              ByVal strBody As String, ByVal strSubject As String)
        InsertMsg(False, strTo, strAttachment, intFolderID, strBody, strSubject)
    End Sub

    ''' <summary>Sends a new (intOriginalID -1) or forwarded message into the folder (Sent Items);
    ''' a forwarded original is marked msgIsForwarded.</summary>
    Public Shared Sub ForwardMsg(ByVal intOriginalID As Integer, ByVal strTo As String, ByVal strAttachment As String,
                                 ByVal intFolderID As Integer, ByVal strBody As String, ByVal strSubject As String)
        InsertMsg(True, strTo, strAttachment, intFolderID, strBody, strSubject)
        If intOriginalID > 0 Then Execute("UPDATE Messages SET msgIsForwarded = ? WHERE msgID = ?", True, intOriginalID)
    End Sub

    ''' <summary>Sends a reply into the folder (Sent Items) and marks the original msgIsReplayed.</summary>
    Public Shared Sub ReplayMsg(ByVal intOriginalID As Integer, ByVal strTo As String, ByVal strAttachment As String,
                                ByVal intFolderID As Integer, ByVal strBody As String, ByVal strSubject As String)
        InsertMsg(True, strTo, strAttachment, intFolderID, strBody, strSubject)
        Execute("UPDATE Messages SET msgIsReplayed = ? WHERE msgID = ?", True, intOriginalID)
    End Sub

#End Region

#Region " Mail folders, layout, tips, menus "

    ''' <summary>fld_ID, fld_Name, fld_Parent (0 = root), fld_img; a parent always has a lower id
    ''' than its children, so the id order puts parents first.</summary>
    Public Shared Function GetOutFolders() As DataTable
        Return Query("SELECT * FROM Folders ORDER BY fld_ID")
    End Function

    Public Shared Sub InsertOutlookFolder(ByVal strName As String, ByVal intParentID As Integer)
        Execute("INSERT INTO Folders (fld_Name, fld_Parent, fld_img) VALUES (?, ?, ?)", strName, intParentID, UserFolderImage)
    End Sub

    Public Shared Sub RenameFolder(ByVal intFolderID As Integer, ByVal strName As String)
        Execute("UPDATE Folders SET fld_Name = ? WHERE fld_ID = ?", strName, intFolderID)
    End Sub

    ''' <summary>Deletes the folder with its messages and, in turn, its subfolders.</summary>
    Public Shared Sub DeleteOutFolder(ByVal intFolderID As Integer)
        For Each dr As DataRow In Query("SELECT fld_ID FROM Folders WHERE fld_Parent = ?", intFolderID).Rows
            DeleteOutFolder(CInt(dr("fld_ID")))
        Next
        Execute("DELETE FROM Messages WHERE msgFolder = ?", intFolderID)
        Execute("DELETE FROM Folders WHERE fld_ID = ?", intFolderID)
    End Sub

    Public Shared Sub MoveFolder(ByVal intFolderID As Integer, ByVal intParentID As Integer)
        Execute("UPDATE Folders SET fld_Parent = ? WHERE fld_ID = ?", intParentID, intFolderID)
    End Sub

    ''' <summary>Seven rows in layout_id order: contacts pane, Outlook bar, views bar, folder bar,
    ''' status bar, folder list, toolbar.</summary>
    Public Shared Function getLayout() As DataTable
        Return Query("SELECT * FROM Layout ORDER BY layout_id")
    End Function

    ''' <summary>intIndex is the layout_id, that is the row of getLayout plus one.</summary>
    Public Shared Sub updatlayout(ByVal bolStatus As Boolean, ByVal intIndex As Integer)
        Execute("UPDATE Layout SET layout_status = ? WHERE layout_id = ?", bolStatus, intIndex)
    End Sub

    ''' <summary>Tips of the day: tooltip_Text (English) and lang_ar (Arabic).</summary>
    Public Shared Function getTip() As DataTable
        Return Query("SELECT * FROM Tips ORDER BY tip_id")
    End Function

    ''' <summary>Loads the address-book menu captions and their status-bar texts.</summary>
    Public Shared Sub FillDTmenus()
        dtMenus = Query("SELECT * FROM Menus ORDER BY mnu_id")
    End Sub

    ''' <summary>The status-bar text for a menu caption (English or Arabic, with or without its "&amp;"
    ''' and "..."), in the caption's language; "" when the caption is not known.</summary>
    Public Shared Function GetWordByText(ByVal strText As String) As String
        If dtMenus Is Nothing Then FillDTmenus()
        Dim clean = Function(s As Object) CStr("" & s).Replace("&", "").Replace("...", "").Trim
        Dim strKey As String = clean(strText)
        For Each dr As DataRow In dtMenus.Rows
            If clean(dr("mnu_text_en")) = strKey Then Return "" & dr("mnu_status_en")
            If clean(dr("mnu_text_ar")) = strKey Then Return "" & dr("mnu_status_ar")
        Next
        Return ""
    End Function

#End Region

#Region " Contacts "

    Public Shared Function GetAllContacts() As DataTable
        Return Query("SELECT * FROM Contacts ORDER BY cnt_FirstName, cnt_LastName")
    End Function

    Public Shared Function GetByFolder(ByVal intFolderID As Integer) As DataTable
        Return Query("SELECT * FROM Contacts WHERE cnt_fld_id = ? ORDER BY cnt_FirstName, cnt_LastName", intFolderID)
    End Function

    Public Shared Function GetByGroup(ByVal intGroupID As Integer) As DataTable
        Return Query("SELECT * FROM Contacts WHERE cnt_grp_id = ? ORDER BY cnt_FirstName, cnt_LastName", intGroupID)
    End Function

    ''' <summary>Contacts matching every filled field (parts of words, any case): name, e-mail,
    ''' home or business address, any phone, or company, job, department, office and notes.</summary>
    Public Shared Function FindContact(ByVal strName As String, ByVal strEmail As String, ByVal strAddress As String,
                                       ByVal strPhone As String, ByVal strOther As String) As DataTable
        Dim strSql As String = "SELECT * FROM Contacts WHERE 1 = 1"
        Dim values As New List(Of Object)
        ' Each entry is a column compared with LIKE, or a whole condition with its own "?".
        Dim filter = Sub(strValue As String, columns As String)
                         If String.IsNullOrEmpty(strValue) Then Return
                         Dim conditions As String() = columns.Split(","c).Select(Function(c) If(c.Contains("?"), c.Trim, c.Trim & " LIKE ?")).ToArray
                         strSql &= " AND (" & String.Join(" OR ", conditions) & ")"
                         For i As Integer = 1 To conditions.Length
                             values.Add("%" & strValue & "%")
                         Next
                     End Sub
        filter(strName, "cnt_FirstName & ' ' & cnt_LastName, cnt_LastName & ' ' & cnt_FirstName, cnt_middleName, cnt_NickName")
        filter(strEmail, "cnt_id IN (SELECT eml_cnt_id FROM Emails WHERE eml_Email LIKE ?)")
        filter(strAddress, "cnt_HomeStreet, cnt_HomeCity, cnt_HomeState, cnt_HomeZipCode, cnt_HomeCountry, cnt_BusinessStreet, " &
                           "cnt_BusinessCity, cnt_BusinessState, cnt_BusinessZipCode, cnt_BusinessCountry")
        filter(strPhone, "cnt_HomePhon, cnt_homeFax, cnt_HomeMobile, cnt_BusinessPhone, cnt_BusinessFax, cnt_Page, cnt_IPPhone")
        filter(strOther, "cnt_Company, cnt_JobTitle, cnt_Departmant, cnt_Office, cnt_Notes, cnt_Title")
        Return Query(strSql & " ORDER BY cnt_FirstName, cnt_LastName", values.ToArray)
    End Function

    ''' <summary>Replaces the contact's e-mail list with the stored one (in the order stored).</summary>
    Public Shared Sub GetEmails(ByVal intContactID As Integer, ByVal objContact As OutlookContacts)
        objContact.EmailAddress = New ArrayList
        For Each dr As DataRow In Query("SELECT * FROM Emails WHERE eml_cnt_id = ? ORDER BY eml_id", intContactID).Rows
            objContact.EmailAddress.Add(New OutlookEmails("" & dr("eml_Email"), CBool(dr("eml_Default"))))
        Next
    End Sub

    ''' <summary>Fills every property of objContact from the stored contact; an unknown id leaves
    ''' it as it is.</summary>
    Public Shared Sub GetContact(ByVal intContactID As Integer, ByVal objContact As OutlookContacts)
        Dim dt As DataTable = Query("SELECT * FROM Contacts WHERE cnt_id = ?", intContactID)
        If dt.Rows.Count = 0 Then Return
        Dim dr As DataRow = dt.Rows(0)
        Dim s = Function(col As String) "" & dr(col)
        With objContact
            .ID = intContactID
            .FirstName = s("cnt_FirstName") : .MiddleName = s("cnt_middleName") : .LastName = s("cnt_LastName")
            .title = s("cnt_Title") : .NickName = s("cnt_NickName") : .Spouse = s("cnt_Spouse")
            .Gender = s("cnt_Gender") : .notes = s("cnt_Notes")
            If Not IsDBNull(dr("cnt_Birthday")) Then .Birthday = CDate(dr("cnt_Birthday"))
            If Not IsDBNull(dr("cnt_Anniversary")) Then .Anniversary = CDate(dr("cnt_Anniversary"))
            .HomeStreet = s("cnt_HomeStreet") : .HomeCity = s("cnt_HomeCity") : .HomeState = s("cnt_HomeState")
            .HomeZipCode = s("cnt_HomeZipCode") : .HomeCountry = s("cnt_HomeCountry") : .HomePhone = s("cnt_HomePhon")
            .homeFax = s("cnt_homeFax") : .HomeMobile = s("cnt_HomeMobile") : .HomeWebPage = s("cnt_HomeWebPage")
            .Company = s("cnt_Company") : .BusinessStreet = s("cnt_BusinessStreet") : .BusinessCity = s("cnt_BusinessCity")
            .BusinessState = s("cnt_BusinessState") : .BusinessZipCode = s("cnt_BusinessZipCode")
            .BusinessCountry = s("cnt_BusinessCountry") : .JobTitle = s("cnt_JobTitle") : .Departmant = s("cnt_Departmant")
            .Office = s("cnt_Office") : .BusinessPhone = s("cnt_BusinessPhone") : .BusinessFax = s("cnt_BusinessFax")
            .Pager = s("cnt_Page") : .BusinessIpPager = s("cnt_IPPhone") : .BusinessWebPage = s("cnt_BusinessWebPage")
            .FolderID = CInt(Val(s("cnt_fld_id"))) : .GroupID = CInt(Val(s("cnt_grp_id")))
        End With
        GetEmails(intContactID, objContact)
        objContact.Children = New ArrayList
        For Each row As DataRow In Query("SELECT chl_Name FROM Children WHERE chl_cnt_id = ? ORDER BY chl_id", intContactID).Rows
            objContact.Children.Add("" & row(0))
        Next
        objContact.DigitalIDs = New ArrayList
        For Each row As DataRow In Query("SELECT dig_Name FROM DigitalIDs WHERE dig_cnt_id = ? ORDER BY dig_id", intContactID).Rows
            objContact.DigitalIDs.Add("" & row(0))
        Next
        objContact.NetMeetings = New ArrayList
        For Each row As DataRow In Query("SELECT net_Name, net_Server FROM NetMeetings WHERE net_cnt_id = ? ORDER BY net_id", intContactID).Rows
            objContact.NetMeetings.Add(New OutlookNetMeeting("" & row(0), "" & row(1)))
        Next
    End Sub

    ''' <summary>The Contacts columns written by Add and UpdateContact, in the order of ContactValues.</summary>
    Private Const ContactColumns As String = "cnt_FirstName, cnt_middleName, cnt_LastName, cnt_Title, cnt_NickName, cnt_Spouse, " &
        "cnt_Gender, cnt_Birthday, cnt_Anniversary, cnt_Notes, cnt_HomeStreet, cnt_HomeCity, cnt_HomeState, cnt_HomeZipCode, " &
        "cnt_HomeCountry, cnt_HomePhon, cnt_homeFax, cnt_HomeMobile, cnt_HomeWebPage, cnt_Company, cnt_BusinessStreet, " &
        "cnt_BusinessCity, cnt_BusinessState, cnt_BusinessZipCode, cnt_BusinessCountry, cnt_JobTitle, cnt_Departmant, " &
        "cnt_Office, cnt_BusinessPhone, cnt_BusinessFax, cnt_Page, cnt_IPPhone, cnt_BusinessWebPage, cnt_fld_id, cnt_grp_id"

    Private Shared Function ContactValues(ByVal c As OutlookContacts) As List(Of Object)
        ' A date before 1900 (the unset default) is stored as Null.
        Dim day = Function(d As Date) If(d.Year < 1900, Nothing, CObj(d))
        Return New List(Of Object) From {c.FirstName, c.MiddleName, c.LastName, c.title, c.NickName, c.Spouse,
            CStr(c.Gender), day(c.Birthday), day(c.Anniversary), c.notes, c.HomeStreet, c.HomeCity, c.HomeState, c.HomeZipCode,
            c.HomeCountry, c.HomePhone, c.homeFax, c.HomeMobile, CStr(c.HomeWebPage), c.Company, c.BusinessStreet,
            c.BusinessCity, c.BusinessState, c.BusinessZipCode, c.BusinessCountry, c.JobTitle, c.Departmant,
            c.Office, c.BusinessPhone, c.BusinessFax, c.Pager, c.BusinessIpPager, CStr(c.BusinessWebPage),
            CInt(c.FolderID), CInt(c.GroupID)}
    End Function

    ''' <summary>Writes the contact's e-mails, children, digital IDs and NetMeeting servers in
    ''' place of the stored ones.</summary>
    Private Shared Sub SaveContactLists(ByVal intContactID As Integer, ByVal c As OutlookContacts)
        DeleteContactLists(intContactID)
        For Each objEmail As OutlookEmails In c.EmailAddress
            Execute("INSERT INTO Emails (eml_cnt_id, eml_Email, eml_Default) VALUES (?, ?, ?)", intContactID, CStr(objEmail.Email), CBool(objEmail.default))
        Next
        For Each objChild As Object In c.Children
            Execute("INSERT INTO Children (chl_cnt_id, chl_Name) VALUES (?, ?)", intContactID, CStr(objChild))
        Next
        For Each objID As Object In c.DigitalIDs
            Execute("INSERT INTO DigitalIDs (dig_cnt_id, dig_Name) VALUES (?, ?)", intContactID, CStr(objID))
        Next
        For Each objNet As OutlookNetMeeting In c.NetMeetings
            Execute("INSERT INTO NetMeetings (net_cnt_id, net_Name, net_Server) VALUES (?, ?, ?)", intContactID, objNet.ConfranceName, objNet.ConfranceIP)
        Next
    End Sub

    Private Shared Sub DeleteContactLists(ByVal intContactID As Integer)
        Execute("DELETE FROM Emails WHERE eml_cnt_id = ?", intContactID)
        Execute("DELETE FROM Children WHERE chl_cnt_id = ?", intContactID)
        Execute("DELETE FROM DigitalIDs WHERE dig_cnt_id = ?", intContactID)
        Execute("DELETE FROM NetMeetings WHERE net_cnt_id = ?", intContactID)
    End Sub

    ''' <summary>Stores a new contact in its FolderID and GroupID; getLastContact gives its id.</summary>
    Public Shared Sub Add(ByVal objContact As OutlookContacts)
        Dim values As List(Of Object) = ContactValues(objContact)
        Execute("INSERT INTO Contacts (" & ContactColumns & ") VALUES (" & String.Join(", ", values.Select(Function(v) "?")) & ")", values.ToArray)
        SaveContactLists(getLastContact(), objContact)
    End Sub

    Public Shared Sub UpdateContact(ByVal intContactID As Integer, ByVal objContact As OutlookContacts)
        Dim values As List(Of Object) = ContactValues(objContact)
        values.Add(intContactID)
        Execute("UPDATE Contacts SET " & String.Join(", ", ContactColumns.Split(","c).Select(Function(c) c.Trim & " = ?")) &
                " WHERE cnt_id = ?", values.ToArray)
        SaveContactLists(intContactID, objContact)
    End Sub

    Public Shared Sub DeleteData(ByVal intContactID As Integer)
        DeleteContactLists(intContactID)
        Execute("DELETE FROM Contacts WHERE cnt_id = ?", intContactID)
    End Sub

    Public Shared Function getLastContact() As Integer
        Return Scalar("SELECT MAX(cnt_id) FROM Contacts")
    End Function

    Public Shared Sub ChangeContactFolder(ByVal intContactID As Integer, ByVal intFolderID As Integer)
        Execute("UPDATE Contacts SET cnt_fld_id = ? WHERE cnt_id = ?", intFolderID, intContactID)
    End Sub

    ''' <summary>Puts the contact in the group; group 0 takes it out of any group.</summary>
    Public Shared Sub ChangeGroup(ByVal intContactID As Integer, ByVal intGroupID As Integer)
        Execute("UPDATE Contacts SET cnt_grp_id = ? WHERE cnt_id = ?", intGroupID, intContactID)
    End Sub

#End Region

#Region " Address-book folders and groups "

    ''' <summary>fld_id, fld_name, fld_parent_id (0 = root), parents first.</summary>
    Public Shared Function getFolders() As DataTable
        Return Query("SELECT * FROM AddressFolders ORDER BY fld_id")
    End Function

    Public Shared Sub insertFolder(ByVal strName As String, ByVal intParentID As Integer)
        Execute("INSERT INTO AddressFolders (fld_name, fld_parent_id) VALUES (?, ?)", strName, intParentID)
    End Sub

    Public Shared Sub ChangeFolderName(ByVal strName As String, ByVal intFolderID As Integer)
        Execute("UPDATE AddressFolders SET fld_name = ? WHERE fld_id = ?", strName, intFolderID)
    End Sub

    ''' <summary>Deletes the folder with its contacts and groups (not its subfolders: see
    ''' DeleteParentFolder).</summary>
    Public Shared Sub DeleteFolder(ByVal intFolderID As Integer)
        For Each dr As DataRow In Query("SELECT cnt_id FROM Contacts WHERE cnt_fld_id = ?", intFolderID).Rows
            DeleteData(CInt(dr("cnt_id")))
        Next
        Execute("DELETE FROM ContactGroups WHERE grp_fld_id = ?", intFolderID)
        Execute("DELETE FROM AddressFolders WHERE fld_id = ?", intFolderID)
    End Sub

    ''' <summary>Deletes every folder below this one, with their contents.</summary>
    Public Shared Sub DeleteParentFolder(ByVal intFolderID As Integer)
        For Each dr As DataRow In Query("SELECT fld_id FROM AddressFolders WHERE fld_parent_id = ?", intFolderID).Rows
            DeleteParentFolder(CInt(dr("fld_id")))
            DeleteFolder(CInt(dr("fld_id")))
        Next
    End Sub

    Public Shared Function getGroups() As DataTable
        Return Query("SELECT * FROM ContactGroups ORDER BY grp_id")
    End Function

    Public Shared Sub insertGroup(ByVal strName As String, ByVal intFolderID As Integer)
        Execute("INSERT INTO ContactGroups (grp_name, grp_fld_id) VALUES (?, ?)", strName, intFolderID)
    End Sub

    Public Shared Function getLastGroup() As Integer
        Return Scalar("SELECT MAX(grp_id) FROM ContactGroups")
    End Function

    ''' <summary>Deletes the group; its members stay, outside any group.</summary>
    Public Shared Sub deleteGroup(ByVal intGroupID As Integer)
        Execute("UPDATE Contacts SET cnt_grp_id = 0 WHERE cnt_grp_id = ?", intGroupID)
        Execute("DELETE FROM ContactGroups WHERE grp_id = ?", intGroupID)
    End Sub

    Public Shared Sub ChangeGroupFolder(ByVal intGroupID As Integer, ByVal intFolderID As Integer)
        Execute("UPDATE ContactGroups SET grp_fld_id = ? WHERE grp_id = ?", intFolderID, intGroupID)
    End Sub

#End Region

End Class
