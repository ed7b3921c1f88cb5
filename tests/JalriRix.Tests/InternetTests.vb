''' <summary>
''' The Internet exam's browser part (Part_29, English) through the exam strip: the tester's login
''' starts it, the candidate works in the simulated Internet Explorer with its own menus and
''' buttons, and Finish grades it. The browser keeps its data in %TEMP%\04000101.accdb and its
''' pages in C:\htmlpages_en, which lands under the working folder: the program's folder here.
''' </summary>
Public Class InternetTests
    Implements IDisposable

    Private Const strPages As String = "file:///C:/htmlpages_en/"
    Private ReadOnly strOldFolder As String = Directory.GetCurrentDirectory()

    Public Sub New()
        FreshDatabase()
        Directory.SetCurrentDirectory(ProgramFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopWaiting()
        Forms.frmInternetMain = Nothing
        Forms.frmInternetPrint = Nothing
        Forms.frmQuestion = Nothing
        Forms.frmResult = Nothing
        For Each strFolder As String In {"C:/htmlpages_en", "C:/Valtezo"}
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        Next
        Directory.SetCurrentDirectory(strOldFolder)
    End Sub

    ''' <summary>The tester's login: Internet exam, English, part 29, Start Exam.</summary>
    Private Function StartPart29() As frmQuestion
        WhenShown(Of frmTestParts)(Sub(frm)
                                       frm.ddlExams.SelectedValue = 4
                                       frm.ddlLanguage.SelectedItem = "English"
                                       frm.ddlSelectedParts.SelectedValue = 29
                                       DirectCast(frm.Controls.Find("btnAdd", True)(0), IButtonControl).PerformClick()
                                       frm.btnStartExam.PerformClick()
                                   End Sub)
        Using frm = Shown(New frmLogin)
            frm.txtCanCode.Text = "sysadtest"
            frm.txtCanPassword.Text = "TestP@ssword"
            frm.btnLogin.PerformClick()
        End Using
        Application.DoEvents()
        Return Forms.frmQuestion
    End Function

    ''' <summary>Types the address and clicks Go; the page's load ends in the message loop.</summary>
    Private Shared Sub Visit(ByVal ie As frmInternetMain, ByVal strAddress As String)
        ie.cmbAddress.Text = strAddress
        ie.btnGo.PerformClick()
        Application.DoEvents()
    End Sub

    Private Sub InternetOptions(ByVal ie As frmInternetMain, ByVal work As Action(Of frmNewInternetOptions))
        WhenShown(Of frmNewInternetOptions)(Sub(frm)
                                                work(frm)
                                                frm.btnOK.PerformClick()
                                            End Sub)
        ie.mnInternetOptions.PerformClick()
        InternetDB.GetOptions()
    End Sub

    Private Shared Function Actions() As eURLAction()
        Return InternetDB.GetAction().Rows.Cast(Of DataRow)().Select(Function(r) CType(CInt(r("pac_action")), eURLAction)).ToArray()
    End Function

    <Fact>
    Public Sub TesterLoginStartsPart29InTheBrowser()
        Dim frmStrip As frmQuestion = StartPart29()
        Assert.True(frmStrip.Visible)
        Dim rtfFirst As New RichTextBox With {.Rtf = New dsDataQueriesTableAdapters.Que_Sub_QuestionTableAdapter().GetDataByQuestion(2901).Rows(0)("subq_description")}
        Assert.StartsWith("(a) -  " & rtfFirst.Text.Trim, frmStrip.txtQuestionText.Text)
        Assert.True(PumpUntil(Function() frmStrip.lblTime.Text = "44:59"))

        Dim ie As frmInternetMain = Forms.frmInternetMain
        Assert.True(ie.Visible)
        Assert.Equal(strPages & "default_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)
        Assert.Equal("http://www.examcenter.example/startpage.htm/default_en_true", ie.cmbAddress.Text)
        Assert.False(ie.tlbBack.Enabled)
    End Sub

    <Fact>
    Public Sub AddressShowsItsPageAndBackForwardReturn()
        StartPart29()
        Dim ie As frmInternetMain = Forms.frmInternetMain
        Visit(ie, "www.prinoza.example")
        Assert.Equal(strPages & "prinoza_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)
        Assert.Equal("http://www.prinoza.example/", ie.cmbAddress.Text)
        Visit(ie, "www.nowhere.example")
        Assert.Equal(strPages & "AccessDenied_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)
        Assert.Equal("AccessDenied_en_true.htm", InternetDB.GetUrlPath("http://www.nowhere.example/"))

        ie.tlbBack.PerformClick()
        Application.DoEvents()
        Assert.Equal(strPages & "prinoza_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)
        Assert.True(ie.tlbForward.Enabled)
        ie.tlbForward.PerformClick()
        Application.DoEvents()
        Assert.Equal(strPages & "AccessDenied_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)
        Assert.False(ie.tlbForward.Enabled)
        Assert.Equal(New eURLAction() {eURLAction.Back, eURLAction.Forward}, Actions())
    End Sub

    <Fact>
    Public Sub CurrentPageIsAddedToFavoritesAndOpenedFromThem()
        StartPart29()
        Dim ie As frmInternetMain = Forms.frmInternetMain
        WhenShown(Of frmAddFavorite)(Sub(frm) frm.btnOK.PerformClick())
        ie.mnAddToFavorites.PerformClick()
        Dim rowFavorite As DataRow = InternetDB.GetAllFavorites().Rows.Cast(Of DataRow)().Single()
        Assert.Equal("Nova Online Exams - Start Page", rowFavorite("favHeader"))
        Assert.Equal("http://www.examcenter.example/startpage.htm/default_en_true", rowFavorite("favURL"))

        Visit(ie, "www.prinoza.example")
        ie.tlbFavorites.PerformClick()
        ie.treeFavorites.SelectedNode = ie.treeFavorites.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "Nova Online Exams - Start Page")
        Application.DoEvents()
        Assert.Equal(strPages & "default_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)

        Visit(ie, "www.prinoza.example")
        ie.mnuItemFavorites.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "Nova Online Exams - Start Page").PerformClick()
        Application.DoEvents()
        Assert.Equal(strPages & "default_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)
        Assert.Equal(New eURLAction() {eURLAction.Favorites, eURLAction.Favorites}, Actions())

        ' Move to > Create Folder, and the new folder's name edit ended with Escape.
        Dim frmMove As frmNewIntrernetMoveTo = Shown(New frmNewIntrernetMoveTo)
        frmMove.btnCreateFolder.PerformClick()
        GetType(TreeView).GetMethod("OnAfterLabelEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frmMove.treeFolders, {New NodeLabelEditEventArgs(frmMove.treeFolders.SelectedNode)})
        Assert.Equal("New Folder", InternetDB.GetFavFolders().Select("fldID = " & InternetDB.GetLastFolders())(0)("fldName"))
        frmMove.Close()
    End Sub

    <Fact>
    Public Sub StatusBarHomePagePageSetupAndPrintAreSaved()
        StartPart29()
        Dim ie As frmInternetMain = Forms.frmInternetMain
        ie.mnStatusBar.PerformClick()
        Assert.False(ie.InternetStatusBar.Visible)
        InternetDB.GetOptions()
        Assert.False(objOptions.ShowStatusBar)

        Dim bolOpenAfterApply As Boolean
        Dim arrDefaults As Boolean() = Nothing
        InternetOptions(ie, Sub(frm)
                                arrDefaults = {frm.rbAlways.Checked, frm.rbJustDisplay.Checked, frm.rbTurnOff.Checked}
                                frm.txtAddress.Text = "www.prinoza.example"
                                frm.btnApply.PerformClick()
                                bolOpenAfterApply = frm.Visible
                            End Sub)
        Assert.Equal({True, True, True}, arrDefaults)
        Assert.True(bolOpenAfterApply)
        Assert.Equal("http://www.prinoza.example/", objOptions.HomePage)
        ie.tlbMainPage.PerformClick()
        Application.DoEvents()
        Assert.Equal(strPages & "prinoza_en_true.htm", ie.WebBrowser1.Url.AbsoluteUri)

        WhenShown(Of frmInternetPageSetup)(Sub(frm)
                                               frm.txtHeader.Text = "Exam header"
                                               frm.txtFooter.Text = "Exam footer"
                                               frm.rdLandscape.Checked = True
                                               frm.btnOK.PerformClick()
                                           End Sub)
        ie.mnPageSetup.PerformClick()
        WhenShown(Of frmInternetPrint)(Sub(frm) frm.AcceptButton.PerformClick())
        ie.mnPrint.PerformClick()
        Dim rowPrinted As DataRow = InternetDB.GetPrintedPages().Rows.Cast(Of DataRow)().Single()
        Assert.Equal("Exam header", rowPrinted("prtHeader"))
        Assert.Equal("Exam footer", rowPrinted("prtFooter"))
        Assert.True(CBool(rowPrinted("prtHoizental")))
        Assert.Equal(InternetDB.GetHistoryPageID("prinoza_en_true.htm"), CInt(rowPrinted("hisID")))
    End Sub

    <Fact>
    Public Sub FinishGradesTheBrowserWorkAndShowsTheMark()
        Dim frmStrip As frmQuestion = StartPart29()
        Dim ie As frmInternetMain = Forms.frmInternetMain
        WhenShown(Of frmAddFavorite)(Sub(frm) frm.btnOK.PerformClick())
        ie.mnAddToFavorites.PerformClick()
        Visit(ie, "www.prinoza.example")
        Visit(ie, "www.prinoza.example/companies.htm")
        ie.mnStatusBar.PerformClick()
        InternetOptions(ie, Sub(frm) frm.chlMutlimedia.SetItemChecked(5, False))
        Visit(ie, "www.zaltelix.example")
        Assert.Equal(strPages & "zaltelix_en_false.htm", ie.WebBrowser1.Url.AbsoluteUri)

        ' The strip grades on its finish timer's single tick, 7 s after the confirmation; nothing
        ' waits on those seconds, so the tick comes at once (the grading still waits its own 5 s).
        frmStrip.tmrFinish.Interval = 1
        Dim answered = AnswerMessageBoxes(DialogResult.Yes)
        frmStrip.btnFinishExam.PerformClick()
        Assert.Equal(1, answered())
        Assert.True(ie.IsDisposed)
        Assert.Equal(Enumerable.Range(195, 5), tblGlobalQuestionReport.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("rep_sub_ques_id"))).OrderBy(Function(i) i))
        Assert.All(tblGlobalQuestionReport.Rows.Cast(Of DataRow)(), Sub(r) Assert.True(CBool(r("rep_answer")), "sub-question " & r("rep_sub_ques_id")))
        Assert.True(Forms.frmResult.Visible)
        Assert.False(frmStrip.Visible)
        Assert.Equal("100", Forms.frmResult.lblMark.Text)
    End Sub

    ''' <summary>Each check's failing branch: the start page's own visit earns nothing.</summary>
    <Fact>
    Public Sub UntouchedBrowserPartScoresNothing()
        StartPart29()
        Dim part As New Part_29
        part.CorrectPart(29)
        Assert.Equal(Enumerable.Range(195, 5), tblGlobalQuestionReport.Rows.Cast(Of DataRow)().Where(Function(r) Not CBool(r("rep_answer"))).Select(Function(r) CInt(r("rep_sub_ques_id"))).OrderBy(Function(i) i))
        Assert.Equal(0.0, objGlobalCandidate.Can_Part_Mark)
    End Sub

End Class
