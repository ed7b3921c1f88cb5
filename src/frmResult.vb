''' <summary>
''' Shows a candidate's exam result once the form loads and stores that result. The load handler
''' localizes the form for Arabic if needed, may raise a near-pass mark, rounds it, displays it, and
''' then calls SaveCandidateMark and SaveCandidateReport before choosing the pass or fail text. The
''' mark is inserted into a database on the center machine when its share is reachable; otherwise it
''' goes to an XML file. The question report is written as XML both on the center share and locally.
''' All data comes from shared global objects for the candidate, exam, center and language keys.
''' </summary>
Public Class frmResult

#Region "Windows Events"
    Private Sub frmResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString
        ' "####" in the stored text marks a line break and "[version]" is replaced by the running
        ' version; Populate overwrites this label with the Arabic text for Arabic candidates.
        lblCopyrights.Text = objGlobalKeys.GetKey("key_copyrights", TORVATECLanguage.Nothing).Replace("####", vbNewLine).Replace("[version]", My.Application.Info.Version.ToString)
        Me.TransparencyKey = Me.BackColor
        If objGlobalCandidate.CAN_Language = Language.Arabic Then Populate()
        ' HelpCandidate runs before rounding. With pass mark 70, 66.2 becomes 70, while 64.6 is
        ' not raised and rounds to 65, which still fails.
        HelpCandidate()
        lblCenterName.Text = objGlobalCenter.CEN_Name
        lblCanName.Text = objGlobalCandidate.CAN_Name
        ' Any language other than English shows the Arabic exam name.
        lblExamName.Text = IIf(objGlobalCandidate.CAN_Language = Language.English, objGlobalExam.EXAM_ENGLISH_NAME, objGlobalExam.EXAM_ARABIC_NAME)
        lblPassMark.Text = objGlobalExam.EXAM_PASS_MARK
        ' Math.Round with zero digits rounds halves to even, so 64.5 becomes 64. The rounded value
        ' is what gets saved and compared below.
        objGlobalCandidate.Can_Mark = Math.Round(objGlobalCandidate.Can_Mark, 0)
        lblMark.Text = objGlobalCandidate.Can_Mark


        ' Both saves run before the pass text is chosen, so they store the mark already adjusted
        ' and rounded.
        SaveCandidateMark()
        SaveCandidateReport()

        If objGlobalCandidate.Can_Mark >= objGlobalExam.EXAM_PASS_MARK Then
            lblResultDesc.Text = objGlobalKeys.GetKey(16, TORVATECLanguage.Nothing).Replace("####", vbNewLine)
        Else
            lblResultDesc.Text = objGlobalKeys.GetKey(17, TORVATECLanguage.Nothing).Replace("####", vbNewLine)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End
    End Sub
    Private Sub lblDragMe_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDragMe.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The label's mouse capture is released so the window message built next goes to the
            ' form's default window procedure rather than staying with the label.
            lblDragMe.Capture = False
            Dim Msg As Message = Message.Create(Handle, &HA1, New IntPtr(2), IntPtr.Zero)
            DefWndProc(Msg)
        End If
    End Sub
#End Region

#Region "Functions"
    Private objAGCAencoding As New TextCompressor
    ''' <summary>
    ''' The "@@@@" token in the configured connection string is replaced by the center IP. The
    ''' result is whatever ExecuteNoneQuery returns, which SaveCandidateMark treats as success.
    ''' </summary>
    Private Function UpdateMark(ByVal strCanName As String, ByVal strExamName As String, ByVal strMark As String, ByVal strDate As String, ByVal strValue As String) As Boolean


        Dim strCon As String = My.Settings.Torvatec_Server_con.Replace("@@@@", objGlobalCenter.CEN_IP)
        Dim strSQL As String
        strSQL = "Insert into Exams (exam_can_name,exam_exam_name,exam_mark,exam_date,exam_meta_data)Values ('" & EscapeSql(strCanName) & "','" & EscapeSql(strExamName) & "','" & EscapeSql(strMark) & "','" & EscapeSql(strDate) & "','" & EscapeSql(strValue) & "')"
        Return TORVATEC.DataAccessLayer.DBClass.ExecuteNoneQuery(strSQL, strCon)
    End Function

    Private Function EscapeSql(ByVal strText As String) As String
        ' A Nothing value becomes an empty string. Otherwise each quote is doubled, so O'Neil is
        ' sent as O''Neil inside the quoted SQL value.
        If strText Is Nothing Then Return ""
        Return strText.Replace("'", "''")
    End Function

    Private Sub SaveCandidateMark()
        Dim blnWritingResult As Boolean
        Dim strCanName, strExamName As String
        Dim strDate As String
        Dim strMark As String
        Dim strLocalPath As String
        ' One generated key compresses every field and is stored beside them as exam_meta_data, so
        ' the same key is needed to read the record back.
        Dim strValue As String = objAGCAencoding.GenerateDataKey

        strCanName = objAGCAencoding.CompressText(objGlobalCandidate.CAN_Name, strValue)
        strExamName = objAGCAencoding.CompressText(objGlobalExam.EXAM_ENGLISH_NAME, strValue)
        strMark = objAGCAencoding.CompressText(objGlobalCandidate.Can_Mark, strValue)
        strDate = objAGCAencoding.CompressText(Format(Now(), "MM/dd/yyyy"), strValue)

        blnWritingResult = False
        strLocalPath = ""
        ' The database insert is only tried when the network is up and the .mdb file exists on the
        ' center share. In that case the fallback XML also goes to the share.
        If My.Computer.Network.IsAvailable Then
            If FileExists("\\" & objGlobalCenter.CEN_IP & "\AGCAdata\Demo\TORVATECDemoDB.mdb") Then
                strLocalPath = "\\" & objGlobalCenter.CEN_IP & "\AGCAdata\Demo\Local Marks\"
                blnWritingResult = UpdateMark(strCanName, strExamName, strMark, strDate, strValue)
            Else
                strLocalPath = Application.StartupPath & "\LocalData\Demo\Local Marks\"
            End If
        Else
            strLocalPath = Application.StartupPath & "\LocalData\Demo\Local Marks\"
        End If

        ' The local XML is written when the insert was not tried or returned False, and the error
        ' label is shown in both cases.
        If blnWritingResult = False Then
            lblErrors.Visible = True
            Dim AGCADS As New DataSet("TORVATEC-Demo")

            Dim dtLocalMarks As dsDataQueries.CandidateLocalMarkDataTable

            dtLocalMarks = New dsDataQueries.CandidateLocalMarkDataTable
            ' Spaces in the candidate name become hyphens, so "Ali Hassan" gives the table name
            ' "Ali-Hassan".
            dtLocalMarks.TableName = objGlobalCandidate.CAN_Name.Replace(" ", "-")

            Dim drLocalMark As DataRow
            drLocalMark = dtLocalMarks.NewRow
            drLocalMark("exam_can_name") = strCanName
            drLocalMark("exam_exam_name") = strExamName
            drLocalMark("exam_mark") = strMark
            drLocalMark("exam_date") = strDate
            drLocalMark("exam_meta_data") = strValue

            dtLocalMarks.Rows.Add(drLocalMark)
            AGCADS.Tables.Add(dtLocalMarks)

            If Not My.Computer.FileSystem.DirectoryExists(strLocalPath & "AGCAdata\Demo\Local Marks\" & objGlobalCandidate.CAN_Code) Then
                My.Computer.FileSystem.CreateDirectory(strLocalPath & "AGCAdata\Demo\Local Marks\" & objGlobalCandidate.CAN_Code)
            End If

            ' The file name comes from the candidate and English exam names, so the same candidate
            ' retaking the same exam replaces the earlier file.
            AGCADS.WriteXml(strLocalPath & "\LocalMark-" & objGlobalCandidate.CAN_Name & " - " & objGlobalExam.EXAM_ENGLISH_NAME & ".xml")
        End If
    End Sub
    Private Sub SaveCandidateReport()
        Dim dsData As DataSet
        dsData = New DataSet("Candidate Report")
        ' A DataTable can belong to only one DataSet, so these shared report tables must not
        ' already sit in another DataSet when this runs.
        dsData.Tables.Add(tblGlobalQuestionReportInfo)
        dsData.Tables.Add(tblGlobalQuestionReport)


        ' When the share exists the report is written twice, once on the center machine and once
        ' locally; otherwise only locally.
        If My.Computer.Network.IsAvailable Then
            If My.Computer.FileSystem.DirectoryExists("\\" & objGlobalCenter.CEN_IP & "\AGCAdata\Demo\") Then
                WriteReportOnAdminPC(dsData)
                WriteReportLocaly(dsData)
            Else
                WriteReportLocaly(dsData)
            End If
        Else
            WriteReportLocaly(dsData)
        End If
    End Sub
    Private Sub WriteReportLocaly(ByVal dsData As DataSet)
        ' The folder is created on first use beside the executable.
        If Not My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\LocalData\Demo\Exam Reports\") Then
            My.Computer.FileSystem.CreateDirectory(Application.StartupPath & "\LocalData\Demo\Exam Reports\")
        End If
        dsData.WriteXml(Application.StartupPath & "\LocalData\Demo\Exam Reports\ErrorReport-" & objGlobalCandidate.CAN_Name & " - " & objGlobalExam.EXAM_ENGLISH_NAME & ".xml")
    End Sub
    Private Sub WriteReportOnAdminPC(ByVal dsData As DataSet)
        ' The report folder on the center share is created if missing, which needs write access to
        ' that share.
        If Not My.Computer.FileSystem.DirectoryExists("\\" & objGlobalCenter.CEN_IP & "\AGCAdata\Demo\Exam Reports") Then
            My.Computer.FileSystem.CreateDirectory("\\" & objGlobalCenter.CEN_IP & "\AGCAdata\Demo\Exam Reports")
        End If
        dsData.WriteXml("\\" & objGlobalCenter.CEN_IP & "\AGCAdata\Demo\Exam Reports\ErrorReport-" & objGlobalCandidate.CAN_Name & " - " & objGlobalExam.EXAM_ENGLISH_NAME & ".xml")
    End Sub

    Private Function GetPassStatus() As Integer
        If objGlobalCandidate.Can_Mark < objGlobalExam.EXAM_PASS_MARK Then
            Return 2
        End If
        Return 1
    End Function

    Private Sub HelpCandidate()
        ' Only marks from five below the pass mark up to just under it are raised to exactly the
        ' pass mark. Marks at or above the pass mark stay unchanged.
        If objGlobalCandidate.Can_Mark >= objGlobalExam.EXAM_PASS_MARK - 5 And objGlobalCandidate.Can_Mark < objGlobalExam.EXAM_PASS_MARK Then
            objGlobalCandidate.Can_Mark = objGlobalExam.EXAM_PASS_MARK

        End If
    End Sub

    Private Sub Populate()
        ' Header and button texts are reloaded from the language keys, and both layout panels
        ' switch to right-to-left.
        btnClose.Text = objGlobalKeys.GetKey("key_close", TORVATECLanguage.Nothing)
        lblCanNameH.Text = objGlobalKeys.GetKey("key_can_name", TORVATECLanguage.Nothing)
        lblExamNameH.Text = objGlobalKeys.GetKey("key_exam_name", TORVATECLanguage.Nothing)
        lblPassMarkH.Text = objGlobalKeys.GetKey("key_pass_mark", TORVATECLanguage.Nothing)
        lblYourMarkH.Text = objGlobalKeys.GetKey("key_mark", TORVATECLanguage.Nothing)
        lblErrors.Text = objGlobalKeys.GetKey("key_network_error", TORVATECLanguage.Nothing)
        TableLayoutPanel1.RightToLeft = Windows.Forms.RightToLeft.Yes
        TableLayoutPanel2.RightToLeft = Windows.Forms.RightToLeft.Yes

        lblCopyrights.Text = objGlobalKeys.GetKey("key_copyrights", TORVATECLanguage.Arabic).Replace("####", vbNewLine).Replace("[version]", My.Application.Info.Version.ToString)
        lblCopyrights.Font = New Font("Tahoma", 8, FontStyle.Regular)
        lblCopyrights.RightToLeft = Windows.Forms.RightToLeft.Yes

        lblResultDesc.RightToLeft = Windows.Forms.RightToLeft.Yes
        ' Controls with children are handed to ChangeToArabicFont. Leaf labels get Tahoma with
        ' their size and style kept. KryptonLabel is tested before Label because its font sits in
        ' StateNormal.ShortText.
        For Each objCtrl As Control In Me.Controls
            If objCtrl.HasChildren Then
                ChangeToArabicFont(objCtrl)
            Else
                If TypeOf objCtrl Is ComponentFactory.Krypton.Toolkit.KryptonLabel Then
                    CType(objCtrl, ComponentFactory.Krypton.Toolkit.KryptonLabel).StateNormal.ShortText.Font = New Font("Tahoma", CType(objCtrl, ComponentFactory.Krypton.Toolkit.KryptonLabel).StateNormal.ShortText.Font.Size, CType(objCtrl, ComponentFactory.Krypton.Toolkit.KryptonLabel).StateNormal.ShortText.Font.Style)
                ElseIf TypeOf objCtrl Is Label Then
                    CType(objCtrl, Label).Font = New Font("Tahoma", CType(objCtrl, Label).Font.Size, CType(objCtrl, Label).Font.Style)
                End If
            End If
        Next
    End Sub
    Private Sub ChangeToArabicFont(ByVal subControl As Control)
        ' The recursion reaches labels at any nesting depth. Container controls themselves keep
        ' their own font; only their leaf labels change.
        For Each objCtrl As Control In subControl.Controls
            If objCtrl.HasChildren Then
                ChangeToArabicFont(objCtrl)
            Else
                If TypeOf objCtrl Is ComponentFactory.Krypton.Toolkit.KryptonLabel Then
                    CType(objCtrl, ComponentFactory.Krypton.Toolkit.KryptonLabel).StateNormal.ShortText.Font = New Font("Tahoma", CType(objCtrl, ComponentFactory.Krypton.Toolkit.KryptonLabel).StateNormal.ShortText.Font.Size, CType(objCtrl, ComponentFactory.Krypton.Toolkit.KryptonLabel).StateNormal.ShortText.Font.Style)
                ElseIf TypeOf objCtrl Is Label Then
                    CType(objCtrl, Label).Font = New Font("Tahoma", CType(objCtrl, Label).Font.Size, CType(objCtrl, Label).Font.Style)
                End If
            End If
        Next
    End Sub

#End Region

End Class
