''' <summary>
''' The mail exam part (Part_30, English): StartPart opens the simulated Outlook Express on the
''' part's mail database (%TEMP%\04000203.accdb, copied from AGCA Files as the exam strip does), the
''' candidate works through the window's own menus, buttons and dialogs, and CorrectPart grades the
''' database as it was left.
''' </summary>
Public Class OutlookMailTests
    Implements IDisposable

    Public Sub New()
        FreshDatabase()
        objGlobalCandidate = New Candidate("C100", "Demo", Language.English, Level.Foundation)
        objGlobalExam = New Exam With {.EXAM_PARTS_NO = 1}
        tblGlobalQuestionReport = New dsDataQueries.QuestionReportDataTable
        intMessageFolder = 0
        intMessageID = 0
        intMsgId = 0
        File.Copy(Path.Combine(ProgramFolder, "AGCA Files", "04000203.dat"), Path.GetTempPath() & "04000203.accdb", True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopWaiting()
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf frm Is frmOpenMessage OrElse TypeOf frm Is frmCreateMessage Then frm.Dispose()
        Next
        Forms.frmEdit = Nothing
        Forms.frmFolder = Nothing
        Forms.frmNewOutlookFolder = Nothing
        Forms.frmEditProperties = Nothing
        Forms.frmAddressBook = Nothing
        Forms.frmOutlookExpress = Nothing
        Forms.frmQuestion = Nothing
    End Sub

    Private Shared Function StartMail() As frmOutlookExpress
        Call New Part_30().StartPart(30)
        Application.DoEvents()
        Dim ol As frmOutlookExpress = Forms.frmOutlookExpress
        ol.btnInbox.PerformClick()
        Return ol
    End Function

    Private Shared Function Node(ByVal nodes As TreeNodeCollection, ByVal strText As String) As TreeNode
        For Each n As TreeNode In nodes
            If n.Text = strText Then Return n
            Dim found As TreeNode = Node(n.Nodes, strText)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>A click in the folder tree: it takes the focus, then the folder is selected.</summary>
    Private Shared Sub ClickFolder(ByVal ol As frmOutlookExpress, ByVal strFolder As String)
        ol.treeFolders.Focus()
        ol.treeFolders.SelectedNode = Node(ol.treeFolders.Nodes, strFolder)
    End Sub

    Private Shared Sub ClickMessage(ByVal ol As frmOutlookExpress, ByVal intID As Integer)
        ol.lstViewMessages.Focus()
        For Each item As ListViewItem In ol.lstViewMessages.Items
            item.Selected = (CInt(item.Tag) = intID)
        Next
    End Sub

    Private Shared Function Listed(ByVal ol As frmOutlookExpress) As Integer()
        Return ol.lstViewMessages.Items.Cast(Of ListViewItem)().Select(Function(i) CInt(i.Tag)).ToArray()
    End Function

    Private Shared Function Message(ByVal intID As Integer) As DataRow
        Return OutlookDB.GetOneMessage(intID).Rows.Cast(Of DataRow)().SingleOrDefault()
    End Function

    Private Shared Function Folder(ByVal strName As String) As DataRow
        Return OutlookDB.GetOutFolders().Select("fld_Name = '" & strName & "'").SingleOrDefault()
    End Function

    ''' <summary>File > Open on the message, as a double-click does.</summary>
    Private Shared Function OpenMessage(ByVal ol As frmOutlookExpress, ByVal intID As Integer) As frmOpenMessage
        ClickMessage(ol, intID)
        ol.mnuItemOpen.PerformClick()
        Return Application.OpenForms.OfType(Of frmOpenMessage)().Last()
    End Function

    Private Shared Function Composed(ByVal click As Action) As frmCreateMessage
        click()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of frmCreateMessage)().Last()
    End Function

    Private Shared Sub Send(ByVal frm As frmCreateMessage, ByVal strTo As String, ByVal strText As String)
        If strTo IsNot Nothing Then frm.txtTo.Text = strTo
        frm.rtbMessageBody.Text = strText & frm.rtbMessageBody.Text
        frm.btnSend.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    ''' <summary>Insert > File Attachment, with the file's path typed into the file dialog.</summary>
    Private Shared Sub Attach(ByVal frm As frmCreateMessage, ByVal strFile As String)
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 Dim dlg As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text.StartsWith("This Dialog"))
                                 If dlg Is Nothing Then Return
                                 tmr.Dispose()
                                 dlg.Controls.OfType(Of ComboBox)().Single(Function(c) c.TabIndex = 1).Text = strFile
                                 dlg.AcceptButton.PerformClick()
                             End Sub
        tmr.Start()
        frm.mnuItemAttach.PerformClick()
    End Sub

    Private Shared Sub MoveMessage(ByVal ol As frmOutlookExpress, ByVal intID As Integer, ByVal strFolder As String)
        ClickMessage(ol, intID)
        ol.cmnuItemMoveToFolder.PerformClick()
        Forms.frmEdit.treeFolders.SelectedNode = Node(Forms.frmEdit.treeFolders.Nodes, strFolder)
        Forms.frmEdit.btnOK.PerformClick()
    End Sub

    ''' <summary>Grades on a new instance, as the exam strip does: sub-question id -> right or wrong.</summary>
    Private Shared Function CorrectPart() As Dictionary(Of Integer, Boolean)
        tblGlobalQuestionReport.Clear()
        Call New Part_30().CorrectPart(30)
        Return tblGlobalQuestionReport.Rows.Cast(Of DataRow)().ToDictionary(
            Function(r) CInt(r("rep_sub_ques_id")), Function(r) CBool(r("rep_answer")))
    End Function

    <Fact>
    Public Sub MailWindowShowsFoldersContactsTipsAndMessages()
        Dim ol As frmOutlookExpress = StartMail()
        Assert.True(ol.Visible)
        Assert.Equal({"Inbox", "Outbox", "Sent Items", "Delete Items", "Drafts", "Projects"},
                     Node(ol.treeFolders.Nodes, "Local Folders").Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        Assert.Equal(6, ol.lstViewLocalFolders.Items.Count)
        Assert.Equal(6, ol.lstViewContacts.Items.Count)
        Assert.True(ol.pnlTipsOfDay.Visible)
        ol.btnNext.PerformClick()
        Assert.Equal(OutlookDB.getTip().Rows(1)("tooltip_Text"), ol.lblTipsInfo.Text)

        Assert.Equal({30, 31, 33, 34, 35, 36, 37}, Listed(ol))
        ClickMessage(ol, 36)
        Assert.Equal("exams.office@training.example", ol.lblFrom.Text)
        Assert.Equal("Exam timetable for next month", ol.lblSubject.Text)
        Assert.StartsWith("Dear colleague,", ol.rtbMessageBody.Text)

        ClickFolder(ol, "Drafts")
        Assert.Equal({39}, Listed(ol))
        ol.btnSentItems.PerformClick()
        Assert.Equal({32}, Listed(ol))
        Assert.Equal("Sent Items", ol.lblTitle.Text)
    End Sub

    <Fact>
    Public Sub OpenedMessageIsReadPagedRepliedForwardedAndDeleted()
        Dim ol As frmOutlookExpress = StartMail()
        Dim frm As frmOpenMessage = OpenMessage(ol, 33)
        Assert.True(frm.Visible)
        Assert.Equal("Proposal for the new training plan", frm.txtSubject.Text.Trim)
        Assert.StartsWith("Dear Sir,", frm.rtbMessageBody.Text)
        Assert.True(CBool(Message(33)("msgRead")))
        frm.btnNext.PerformClick()
        Assert.Equal("Appointment of Mr. Taylor", frm.txtSubject.Text.Trim)

        Dim frmReply As frmCreateMessage = Composed(AddressOf frm.btnReply.PerformClick)
        Assert.Equal("director@training.example", frmReply.txtTo.Text)
        Assert.Equal("Re: Appointment of Mr. Taylor", frmReply.txtSubject.Text)
        Assert.Contains("Mr. Taylor has been interviewed", frmReply.rtbMessageBody.Text)
        Send(frmReply, Nothing, "Noted.")
        Assert.Equal({False, True}, {CBool(Message(33)("msgIsReplayed")), CBool(Message(34)("msgIsReplayed"))})
        frm.btnPrevious.PerformClick()
        Assert.Equal("Proposal for the new training plan", frm.txtSubject.Text.Trim)
        OpenMessage(ol, 36)
        Dim frmForward As frmCreateMessage = Composed(AddressOf frm.btnForward.PerformClick)
        Assert.Equal("", frmForward.txtTo.Text)
        Assert.Equal("Fw: Proposal for the new training plan", frmForward.txtSubject.Text)
        Assert.Contains("We look forward to your reply.", frmForward.rtbMessageBody.Text)

        Dim answered = AnswerMessageBoxes(DialogResult.Yes)
        frm.btnDelete.PerformClick()
        Assert.Equal(1, answered())
        Assert.True(frm.IsDisposed)
        Assert.Equal(7, CInt(Message(33)("msgFolder")))
        Assert.DoesNotContain(33, Listed(ol))
    End Sub

    <Fact>
    Public Sub SentMailIsStoredAndRepliesAndForwardsMarkTheirOriginal()
        Dim ol As frmOutlookExpress = StartMail()
        ol.lstViewContacts.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.StartsWith("Mary")).Selected = True
        Dim frmNew As frmCreateMessage = Composed(AddressOf ol.cmnuItemSendMail.PerformClick)
        Assert.Equal("mjones@training.example", frmNew.txtTo.Text)
        frmNew.txtSubject.Text = "Accreditation"
        Send(frmNew, Nothing, "Approved.")

        ClickMessage(ol, 33)
        Send(Composed(AddressOf ol.tlbButtonReply.PerformClick), Nothing, "Agreed.")
        Dim frmBlank As frmCreateMessage = Composed(AddressOf ol.miNewMailMessage.PerformClick)
        Assert.Equal("", frmBlank.rtbMessageBody.Text)
        frmBlank.btnRTLparagraph.PerformClick()
        Assert.Equal(RightToLeft.Yes, frmBlank.rtbMessageBody.RightToLeft)
        frmBlank.btnLTRparagraph.PerformClick()
        Assert.Equal(RightToLeft.No, frmBlank.rtbMessageBody.RightToLeft)
        Send(frmBlank, "jsmith@training.example", "Minutes.")
        ClickMessage(ol, 34)
        Send(Composed(AddressOf ol.tlbButtonForward.PerformClick), "jsmith@training.example", "For your action.")

        Assert.True(CBool(Message(33)("msgIsReplayed")))
        Assert.False(CBool(Message(33)("msgIsForwarded")))
        Assert.True(CBool(Message(34)("msgIsForwarded")))
        Dim sent = OutlookDB.getMessages(6).Rows.Cast(Of DataRow)().Where(Function(r) CInt(r("msgID")) <> 32).ToList()
        Assert.Equal({"mjones@training.example", "consultation-education@training.example", "jsmith@training.example", "jsmith@training.example"},
                     sent.Select(Function(r) CStr(r("msgTo"))))
        Assert.Equal({"Accreditation", "Re: Proposal for the new training plan", "", "Fw: Appointment of Mr. Taylor"},
                     sent.Select(Function(r) CStr(r("msgSubject"))))
        Assert.All(sent, Sub(r) Assert.Equal("candidate@training.example", r("msgFrom")))
        Assert.Equal("Minutes.", sent(2)("msgBody"))
        Assert.StartsWith("For your action.", CStr(sent(3)("msgBody")))
        Assert.Contains("Mr. Taylor has been interviewed", CStr(sent(3)("msgBody")))
    End Sub

    <Fact>
    Public Sub MessagesAreMarkedDeletedMovedAndCopied()
        Dim ol As frmOutlookExpress = StartMail()
        ClickMessage(ol, 30)
        ol.mnuItemMarkAsUnread.PerformClick()
        Assert.False(CBool(Message(30)("msgRead")))
        Assert.Equal(5, ol.lstViewMessages.Items(0).ImageIndex)
        ClickMessage(ol, 36)
        ol.mnuItemMarkAsRead.PerformClick()
        Assert.True(CBool(Message(36)("msgRead")))

        ClickMessage(ol, 35)
        Dim answered = AnswerMessageBoxes(DialogResult.Yes)
        ol.tlbButtonDelete.PerformClick()
        Assert.Equal(1, answered())
        Assert.Equal(7, CInt(Message(35)("msgFolder")))

        MoveMessage(ol, 37, "Drafts")
        Assert.Equal(8, CInt(Message(37)("msgFolder")))
        Assert.Equal({30, 31, 33, 34, 36}, Listed(ol))

        ClickMessage(ol, 31)
        ol.cmnuItemCopyToFolder.PerformClick()
        Forms.frmEdit.treeFolders.SelectedNode = Node(Forms.frmEdit.treeFolders.Nodes, "Projects")
        Forms.frmEdit.btnOK.PerformClick()
        Dim copies = OutlookDB.GetOneMessageByTo("candidate@training.example").Select("msgSubject = 'Password change reminder'")
        Assert.Equal(2, copies.Length)
        Assert.Equal(copies(0)("msgBody"), copies(1)("msgBody"))
        Assert.Equal({4, 9}, copies.Select(Function(r) CInt(r("msgFolder"))).OrderBy(Function(i) i))
        Assert.Equal(4, CInt(Message(31)("msgFolder")))
    End Sub

    <Fact>
    Public Sub FoldersAreMadeRenamedShownAndDeleted()
        Dim ol As frmOutlookExpress = StartMail()
        ClickFolder(ol, "Inbox")
        WhenShown(Of frmFolder)(Sub(frm)
                                    frm.txtFolderName.Text = "Courses"
                                    frm.trFolderSelect.SelectedNode = Node(frm.trFolderSelect.Nodes, "Projects")
                                    frm.btnOK.PerformClick()
                                End Sub)
        ol.mnuItemNewFolder1.PerformClick()
        Assert.Equal(9, CInt(Folder("Courses")("fld_Parent")))
        Assert.Equal("Projects", Node(ol.treeFolders.Nodes, "Courses").Parent.Text)

        ClickFolder(ol, "Courses")
        WhenShown(Of frmNewOutlookFolder)(Sub(frm)
                                              frm.txtFolderName.Text = "Short courses"
                                              frm.btnOK.PerformClick()
                                          End Sub)
        ol.mnuItemRenameFolder.PerformClick()
        Assert.NotNull(Node(ol.treeFolders.Nodes, "Short courses"))
        Assert.Null(Folder("Courses"))

        ClickFolder(ol, "Projects")
        Dim strContains As String = Nothing
        WhenShown(Of frmEditProperties)(Sub(frm)
                                            strContains = frm.lblContainsResult.Text
                                            frm.txtFolderName.Text = "Old projects"
                                            frm.btnOk.PerformClick()
                                        End Sub)
        ol.cmnuItemPropertiesFolder.PerformClick()
        Assert.Equal("1 Message, 0 Unread", strContains)
        Assert.Equal(9, CInt(Folder("Old projects")("fld_ID")))

        ClickFolder(ol, "Short courses")
        Dim answered = AnswerMessageBoxes(DialogResult.Yes)
        ol.mnuItemDeleteFolder.PerformClick()
        Assert.Equal(1, answered())
        Assert.Equal("Delete Items", Node(ol.treeFolders.Nodes, "Short courses").Parent.Text)
        ClickFolder(ol, "Short courses")
        answered = AnswerMessageBoxes(DialogResult.Yes)
        ol.mnuItemDeleteFolder.PerformClick()
        Assert.Equal(1, answered())
        Assert.Null(Folder("Short courses"))
        Assert.Null(Node(ol.treeFolders.Nodes, "Short courses"))
    End Sub

    <Fact>
    Public Sub FinishedMailWorkScoresFullMarks()
        Dim ol As frmOutlookExpress = StartMail()
        ClickMessage(ol, 34)
        Send(Composed(AddressOf ol.tlbButtonForward.PerformClick), "jsmith@training.example",
             "Dear Mr. Smith, Mr. Taylor has been interviewed and appointed. For your action.")
        Dim frmRead As frmOpenMessage = OpenMessage(ol, 33)
        Send(Composed(AddressOf frmRead.btnReply.PerformClick), Nothing, "Please reconsider the last point. Regards.")
        OpenMessage(ol, 36).Close()
        MoveMessage(ol, 37, "Drafts")
        ol.lstViewContacts.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.StartsWith("Mary")).Selected = True
        Dim frmNew As frmCreateMessage = Composed(AddressOf ol.cmnuItemSendMail.PerformClick)
        ' The exam strip puts the part's file there; Attach's file dialog is given its path with /,
        ' as browsing to it gives.
        Dim strFile As String = Path.Combine(ProgramFolder, "C:", "Valtezo", "Societies.xlsx")
        Directory.CreateDirectory(Path.GetDirectoryName(strFile))
        File.Copy(Path.Combine(ProgramFolder, "AGCA Files", "Societies.dat"), strFile, True)
        Attach(frmNew, strFile)
        Assert.Equal("Societies.xlsx", frmNew.lstViewAttach.Items.Cast(Of ListViewItem)().Single().Text)
        Assert.Equal(1, frmNew.imgListIcons.Images.Count)
        Attach(frmNew, strFile)
        frmNew.lstViewAttach.Items(0).Selected = True
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frmNew.lstViewAttach, {New KeyEventArgs(Keys.Delete)})
        Send(frmNew, Nothing, "Enclosed herewith the Ministers approval for the accreditation of center.")
        ol.btnSentItems.PerformClick()
        Dim frmSent As frmOpenMessage = OpenMessage(ol, Listed(ol).Max())
        Assert.Equal({"Societies.xlsx"}, frmSent.lstViewAttachments.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
        ' Forwarding it shows the attachment row with the file in it.
        Dim frmForward As frmCreateMessage = Composed(AddressOf frmSent.btnForward.PerformClick)
        Assert.Equal({"Societies.xlsx"}, frmForward.lstViewAttach.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
        Assert.Equal({True, True}, {frmForward.lblAttachments.Visible, frmForward.lstViewAttach.Visible})
        Assert.Equal(127, frmForward.grpFields.Height)

        Dim dicResult = CorrectPart()
        Assert.Equal(Enumerable.Range(200, 6), dicResult.Keys.OrderBy(Function(k) k))
        Assert.All(dicResult, Sub(kv) Assert.True(kv.Value, "sub-question " & kv.Key))
        Assert.Equal(100.0, objGlobalCandidate.Can_Part_Mark)
        Assert.Equal(100.0, objGlobalCandidate.Can_Mark)
        Assert.True(ol.IsDisposed)
    End Sub

    ''' <summary>Each check's failing branch: the mail as shipped earns nothing.</summary>
    <Fact>
    Public Sub UntouchedMailPartScoresNothing()
        StartMail()
        Dim dicResult = CorrectPart()
        Assert.Equal(Enumerable.Range(200, 6), dicResult.Keys.OrderBy(Function(k) k))
        Assert.All(dicResult, Sub(kv) Assert.False(kv.Value, "sub-question " & kv.Key))
        Assert.Equal(0.0, objGlobalCandidate.Can_Part_Mark)
    End Sub

    ''' <summary>Delete in Delete Items removes the message for good; elsewhere it moves there.</summary>
    <Fact>
    Public Sub DeletingInDeleteItemsRemovesTheMessage()
        Dim ol As frmOutlookExpress = StartMail()
        ol.btnDeleteItems.PerformClick()
        ClickMessage(ol, 38)
        Dim answered = AnswerMessageBoxes(DialogResult.Yes)
        ol.tlbButtonDelete.PerformClick()
        Assert.Equal(1, answered())
        Assert.Null(Message(38))
        Assert.Empty(Listed(ol))
    End Sub

    ''' <summary>The built-in folders keep their names, and a name taken among the parent's
    ''' folders is refused with the dialog left open.</summary>
    <Fact>
    Public Sub FixedFoldersAndTakenNamesAreRefused()
        Dim ol As frmOutlookExpress = StartMail()
        ClickFolder(ol, "Inbox")
        Dim answered = AnswerMessageBoxes(DialogResult.OK)
        WhenShown(Of frmNewOutlookFolder)(Sub(frm)
                                              frm.txtFolderName.Text = "Mail"
                                              frm.btnOK.PerformClick()
                                          End Sub)
        ol.mnuItemRenameFolder.PerformClick()
        Assert.Equal(1, answered())
        Assert.Equal(4, CInt(Folder("Inbox")("fld_ID")))

        ClickFolder(ol, "Local Folders")
        answered = AnswerMessageBoxes(DialogResult.OK)
        WhenShown(Of frmFolder)(Sub(frm)
                                    frm.txtFolderName.Text = "Inbox"
                                    frm.trFolderSelect.SelectedNode = Node(frm.trFolderSelect.Nodes, "Local Folders")
                                    frm.btnOK.PerformClick()
                                    frm.txtFolderName.Text = "Archive"
                                    frm.btnOK.PerformClick()
                                End Sub)
        ol.mnuItemNewFolder1.PerformClick()
        Assert.Equal(1, answered())
        Assert.Single(OutlookDB.GetOutFolders().Select("fld_Name = 'Inbox'"))
        Assert.Equal(3, CInt(Folder("Archive")("fld_Parent")))
    End Sub

End Class
