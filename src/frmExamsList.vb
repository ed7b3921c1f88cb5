''' <summary>
''' The exam choice after login: lists the candidate's exams (tblGlobalCanExams) and starts the
''' chosen one, the IT exam in frmITExam and any other exam part by part in frmQuestion.
''' </summary>
Public Class frmExamsList

    Private Sub frmExamsList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ExamForms.CustomMyButtons(Me)

        Me.Text = My.Application.Info.Title
        SetKeyText(lblCanNameH, "key_can_name")
        SetKeyText(lblExamNameH, "key_exam_name")
        SetKeyText(btnStartExam, "key_ok")
        lblCanName.Text = objGlobalCandidate.CAN_Name
        lblCanName.Left = lblCanNameH.Right + 4
        lblCanName.Width = Me.ClientSize.Width - 20 - lblCanName.Left

        FillExams()

        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            Populate()
        End If
    End Sub

    ''' <summary>
    ''' Closing the list ends the program, as the login screen's Close does.
    ''' </summary>
    Private Sub frmExamsList_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    Private Sub lstExams_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstExams.DoubleClick
        btnStartExam_Click(sender, e)
    End Sub

    Private Sub btnStartExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartExam.Click
        Dim rowExam As DataRowView = TryCast(lstExams.SelectedItem, DataRowView)
        If rowExam Is Nothing Then Exit Sub

        strGlobalCCTID = CStr(rowExam("cct_id"))
        objGlobalExam = New Exam(CInt(rowExam("exam_id")), strGlobalCCTID)
        GlobalSetCurrentExam()

        ' The IT exam has no parts and no history rows: its questions come from Que_IT_Questions.
        If objGlobalCurrentExam = AGCAExams.IT Then
            Me.Hide()
            frmITExam.Show()
            Exit Sub
        End If

        Dim arrParts As ArrayList = GetExamParts()

        ' One unfinished history row per part; frmQuestion reads them with GetDataUnfinished.
        Dim adptExamHistory As New dsDataQueriesTableAdapters.Exam_HistoryTableAdapter
        For Each intPartID As Integer In arrParts
            adptExamHistory.Insert(objGlobalCandidate.CAN_ID, Now(), 0, objGlobalExam.EXAM_TIME_DURATION, objGlobalExam.EXAM_ID, intPartID, False)
        Next
        objGlobalExam.EXAM_PARTS_NO = arrParts.Count

        If Not GlobalCheckExamFiles(arrParts) Then
            TorvatecMessage.Show(objGlobalKeys.GetKey("8"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        Me.Hide()
        frmQuestion.Show()
    End Sub

    ''' <summary>
    ''' One list row per exam of tblGlobalCanExams (A194703 = exam id, A194701 = CCT id), named in
    ''' the candidate's language. Exams missing from Exam_Exams_Info are left out.
    ''' </summary>
    Private Sub FillExams()
        Dim tblExams As New DataTable("Exams")
        tblExams.Columns.Add("exam_id", GetType(Integer))
        tblExams.Columns.Add("exam_name", GetType(String))
        tblExams.Columns.Add("cct_id", GetType(String))

        If tblGlobalCanExams IsNot Nothing Then
            Dim adpExams As New dsDataQueriesTableAdapters.Exam_Exams_InfoTableAdapter
            For Each rowCanExam As DataRow In tblGlobalCanExams.Rows
                Dim intExamID As Integer = CInt(rowCanExam("A194703"))
                Dim tblExam As DataTable = adpExams.GetDataByID(intExamID)
                If tblExam.Rows.Count > 0 Then
                    Dim strName As String
                    If objGlobalCandidate.CAN_Language = Language.Arabic Then
                        strName = "" & tblExam.Rows(0)(Exam.Fields.EXAM_ARABIC_NAME)
                    Else
                        strName = "" & tblExam.Rows(0)(Exam.Fields.EXAM_ENGLISH_NAME)
                    End If
                    tblExams.Rows.Add(intExamID, strName, CStr(rowCanExam("A194701")))
                End If
            Next
        End If

        lstExams.DisplayMember = "exam_name"
        lstExams.ValueMember = "exam_id"
        lstExams.DataSource = tblExams
        btnStartExam.Enabled = (tblExams.Rows.Count > 0)
    End Sub

    ''' <summary>
    ''' The exam's parts in the candidate's language (part_lang_id 1 Arabic, 2 English), at most
    ''' exam_parts_no of them: those marked for the running Windows (part_is_vista from Vista on,
    ''' part_is_xp otherwise), or, when none is marked, the exam's parts in stored order.
    ''' </summary>
    Private Function GetExamParts() As ArrayList
        Dim intLanguage As Integer = CInt(objGlobalCandidate.CAN_Language)
        Dim intCount As Integer = objGlobalExam.EXAM_PARTS_NO
        Dim tblParts As DataTable
        With New dsDataQueriesTableAdapters.Exam_partsTableAdapter
            If Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major >= 6 Then
                tblParts = .GetVistaParts(intCount, objGlobalExam.EXAM_ID, intLanguage)
            Else
                tblParts = .GetXpParts(intCount, objGlobalExam.EXAM_ID, intLanguage)
            End If
            If tblParts.Rows.Count = 0 Then
                tblParts = .GetDataByExam(objGlobalExam.EXAM_ID, intLanguage)
            End If
        End With

        Dim arrParts As New ArrayList
        For Each rowPart As DataRow In tblParts.Rows
            If intCount > 0 AndAlso arrParts.Count = intCount Then Exit For
            arrParts.Add(CInt(rowPart("part_id")))
        Next
        Return arrParts
    End Function

    Private Sub SetKeyText(ByVal objCtrl As Control, ByVal strKey As String)
        ' A missing key reads as "", and then the designer text stays.
        Dim strText As String = objGlobalKeys.GetKey(strKey)
        If strText <> "" Then objCtrl.Text = strText
    End Sub

    ''' <summary>
    ''' Arabic layout: right-to-left text, and every control mirrored to the other side.
    ''' </summary>
    Private Sub Populate()
        Me.RightToLeft = Windows.Forms.RightToLeft.Yes
        For Each objCtrl As Control In Me.Controls
            objCtrl.Left = Me.ClientSize.Width - objCtrl.Right
        Next
    End Sub

End Class
