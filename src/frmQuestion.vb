' Runs a timed exam: it loads the candidate's unfinished exam parts, shows each part's questions
' as merged RTF pages, and when a part or the whole exam ends it grades the part, deletes its
' working files and advances. arrParts and arrHistory are parallel queues whose head (index 0) is
' always the active part. arrSubQuestions holds the pages for that head part, and
' intCrrentQuestion indexes into it. On load, PopulateQuestions must fill the queues before
' PopulateSubQuestions and ShowCurrentQuestion run. Finishing work runs inside tmrNext and
' tmrFinish ticks while the button handler pumps messages and waits for them.
Imports WordVariables = Microsoft.Office.Interop.Word.Variables
Imports System.ComponentModel
Imports Microsoft.Win32

<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Portability", "CA1901:PInvokeDeclarationsShouldBePortable")> _
Public Class frmQuestion

    ''' <summary>
    ''' Times are kept as clock times on one day. DatDuration is the exam length written as minutes
    ''' past midnight. datInitial counts up from midnight one second per tick. Their difference,
    ''' span, is the time remaining, and MoveToNextPart also saves it.
    ''' </summary>
    Dim DatDuration As Date
    Dim datInitial As Date
    Dim span As TimeSpan

    ''' <summary>
    ''' Toggled on each tmrWarning tick so that every other tick blanks the time label.
    ''' </summary>
    Dim bolWarning As Boolean = False
    Dim tblQuestions As DataTable
    ''' <summary>
    ''' arrParts holds part ids and arrHistory holds history ids, added in pairs, so the same index
    ''' refers to the same part in both lists.
    ''' </summary>
    Dim arrParts As New ArrayList
    Dim arrHistory As New ArrayList
    ''' <summary>
    ''' One RichTextBox per question of the current part, built by MergeRTF. The list is cleared and
    ''' rebuilt for every part.
    ''' </summary>
    Dim arrSubQuestions As New ArrayList
    Private intCrrentQuestion As Integer = 0
    Dim strAllQuestion As String = ""
    ''' <summary>
    ''' Total number of parts at load. It stays fixed as parts are removed and fills the
    ''' [parts-count] placeholder.
    ''' </summary>
    Dim intPartsCount As Integer = 0
    ''' <summary>
    ''' Point size most recently applied by ChangeFont. Zoom builds on it and ShowCurrentQuestion
    ''' reuses it.
    ''' </summary>
    Dim intFontSize As Integer = 10
    Dim bolIsFinished As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Closing is always cancelled and sent through the finish flow instead. The form is therefore
    ''' only hidden, after the exam is finished, and never closed directly.
    ''' </summary>
    Private Sub frmQuestion_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        btnFinishExam_Click(sender, e)
    End Sub
    Private Sub frmQuestionTemp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Kills any listed Office, browser or help process before part files are copied or a part
        ' is started.
        EndOfficeProcesses()

        Populate()
        SetLocationsOnScreen(Me, Nothing)
        DisableCloseButton(Me)

        ' Writes the current user's short date format to the registry: month first for the Windows
        ' exam and day first for every other exam. The setting applies to the user's other
        ' programs too.
        If objGlobalCurrentExam = AGCAExams.Windows Then
            Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "MM/dd/yyyy")
        Else
            Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        End If

        Me.Text = IIf(objGlobalCandidate.CAN_Language = Language.English, objGlobalExam.EXAM_ENGLISH_NAME, objGlobalExam.EXAM_ARABIC_NAME)

        txtQuestionText.Clear()

        ' EXAM_TIME_DURATION supplies the minutes field. For example, 45 yields 12:45:00 AM, which
        ' is 45 minutes after midnight, so 2700 one-second ticks bring span to zero.
        DatDuration = CDate("#12:" & objGlobalExam.EXAM_TIME_DURATION & ":00 AM#")
        datInitial = CDate("#12:00:00 AM#")

        lblCandidateName.Text = objGlobalCandidate.CAN_Name

        ' The order matters. Report info is independent, PopulateQuestions fills arrParts,
        ' PopulateSubQuestions reads arrParts(0), and ShowCurrentQuestion needs arrSubQuestions.
        PopulateQuestionReport()
        PopulateQuestions()
        PopulateSubQuestions()
        ShowCurrentQuestion()

        ' Message key 9 is the welcome screen for a part. It is overlaid on the form only when at
        ' least one part is queued.
        If arrParts.Count > 0 Then ShowReception(9)

        timExamTimer.Enabled = True

    End Sub
    Private Sub frmQuestions_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

    End Sub
    ''' <summary>
    ''' A wait overlay covers the form while this runs. If more than one part is queued, the
    ''' candidate is asked whether to move on, and FinishPart runs. With a single part left, the
    ''' candidate is asked whether to end the exam; FinishExam runs and then the result form
    ''' replaces this one. On every path, including No, the overlay is removed and the control box
    ''' restored at the end.
    ''' </summary>
    Private Sub btnFinishExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinishExam.Click

        Me.ControlBox = False

        Dim WaiteControl As New WaitControl
        WaiteControl.Dock = DockStyle.Fill

        Me.Controls.Add(WaiteControl)
        Me.BackgroundImage = Nothing
        WaiteControl.BackColor = Color.Transparent
        WaiteControl.BringToFront()

        ' More than one queued part means another part follows the current one.
        If arrParts.Count > 1 Then

            If AgcaMessage.Show(objGlobalKeys.GetKey(2, AGCALanguage.[Nothing]).Replace("[object]", GetObjectName), _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, FormStartPosition.CenterScreen, False) = Windows.Forms.DialogResult.Yes Then

                ' The work runs in the timer's tick rather than inline. DoEvents pumps messages so
                ' the overlay paints and the tick fires, and the loop exits only after the tick
                ' has cleared Enabled and finished its work.
                tmrNext.Enabled = True
                Do While tmrNext.Enabled
                    Application.DoEvents()
                Loop

            End If

        Else

            If AgcaMessage.Show(objGlobalKeys.GetKey(3, AGCALanguage.[Nothing]), MessageBoxButtons.YesNo, MessageBoxIcon.Question, FormStartPosition.CenterScreen, False) = Windows.Forms.DialogResult.Yes Then

                ' Only the four Office exams call ActivateCmdBar, passing an empty string, on
                ' their running application before grading. Windows and Internet exams match no
                ' case here.
                Select Case objGlobalCurrentExam

                    Case AGCAExams.Access

                        ActivateCmdBar(objAccessApplication, "")

                    Case AGCAExams.Excel

                        ActivateCmdBar(objExcelApplication, "")

                    Case AGCAExams.PowerPoint

                        ActivateCmdBar(objPowerApplication, "")

                    Case AGCAExams.Word

                        ActivateCmdBar(objWordApplication, "")

                End Select

                tmrFinish.Enabled = True
                Do While tmrFinish.Enabled
                    Application.DoEvents()
                Loop

                ' The result form takes over. This form is hidden rather than closed because
                ' FormClosing always cancels.
                frmResult.Show()
                Me.Hide()
            End If

        End If

        Me.Controls.Remove(WaiteControl)
        WaiteControl.Dispose()
        Me.BackgroundImage = My.Resources.QuestionsBGLine
        Me.ControlBox = True
    End Sub
    ''' <summary>
    ''' Each tick counts one elapsed second and recomputes span as the remaining time.
    ''' </summary>
    Private Sub timExamTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timExamTimer.Tick
        datInitial = datInitial.AddSeconds(1)

        span = DatDuration.Subtract(datInitial)
        ' Time is up once span reaches zero. The countdown stops, message key 4 is shown, and the
        ' exam is finished and replaced by the result form with no confirmation prompt.
        If span.Hours = 0 And span.Minutes = 0 And span.Seconds = 0 Then
            lblTime.Text = span.Minutes.ToString & ":" & span.Seconds.ToString
            timExamTimer.Enabled = False

            AgcaMessage.Show(objGlobalKeys.GetKey(4, AGCALanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Question, FormStartPosition.CenterParent, False)

            FinishExam()
            frmResult.Show()
            Me.Hide()
        End If

        ' During the last minute, the label turns red and tmrWarning starts blinking it.
        If span.Minutes < 1 Then
            lblTime.ForeColor = System.Drawing.Color.Red

            If tmrWarning.Enabled = False Then tmrWarning.Enabled = True
        End If

        ' Minutes and seconds are shown without padding. For example, 5 minutes 7 seconds displays
        ' as "5:7".
        lblTime.Text = span.Minutes.ToString & ":" & span.Seconds.ToString

    End Sub
    ''' <summary>
    ''' On alternate ticks the label is blanked. The next exam-timer tick rewrites it, which
    ''' produces the blink.
    ''' </summary>
    Private Sub tmrWarning_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrWarning.Tick
        If bolWarning = True Then
            bolWarning = False
        Else
            lblTime.Text = ""
            bolWarning = True
        End If
    End Sub
    ''' <summary>
    ''' At the last page, Next does not wrap around. It overlays a reception message instead: key 14
    ''' for the Access exam and key 12 for the others.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        If intCrrentQuestion < arrSubQuestions.Count - 1 Then

            intCrrentQuestion += 1
            ShowCurrentQuestion()

        Else
            If objGlobalCurrentExam = AGCAExams.Access Then
                ShowReception(14)
            Else
                ShowReception(12)
            End If
        End If

    End Sub
    ''' <summary>
    ''' At the first page, Previous overlays reception message key 13 instead of moving.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If intCrrentQuestion > 0 Then

            intCrrentQuestion -= 1
            ShowCurrentQuestion()

        Else
            ShowReception(13)
        End If
    End Sub
    ''' <summary>
    ''' Both menu items replace the clipboard contents with fixed text. Copying through these menus
    ''' therefore yields that text rather than the question.
    ''' </summary>
    Private Sub DontCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DontCopyToolStripMenuItem.Click
        My.Computer.Clipboard.SetText("Dont Copy")
    End Sub
    Private Sub DonCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonCopyToolStripMenuItem.Click
        My.Computer.Clipboard.SetText("Dont Copy")
    End Sub
    ''' <summary>
    ''' Each click enlarges the text by one point over the size last applied. For example, 10
    ''' becomes 11, then 12.
    ''' </summary>
    Private Sub btnZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoom.Click

        Dim strTemp As String = txtQuestionText.Rtf

        txtQuestionText.Rtf = ChangeFont(txtQuestionText.Rtf, intFontSize + 1)

    End Sub
    ''' <summary>
    ''' Resets the text to the size of Button4's font, which is the same font MergeRTF assigns to
    ''' the pages.
    ''' </summary>
    Private Sub btnActualSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualSize.Click

        Dim strTemp As String = txtQuestionText.Rtf

        txtQuestionText.Rtf = ChangeFont(txtQuestionText.Rtf, CInt(Button4.Font.Size))

    End Sub
    ''' <summary>
    ''' Disabling the timer first stops it from firing again. Because the tick runs inside the
    ''' caller's DoEvents loop, that loop sees the cleared flag only after FinishExam returns.
    ''' </summary>
    Private Sub tmrFinish_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFinish.Tick
        tmrFinish.Enabled = False
        FinishExam()
    End Sub
    ''' <summary>
    ''' Same pattern as tmrFinish: the waiting loop in btnFinishExam_Click ends only after
    ''' FinishPart has returned.
    ''' </summary>
    Private Sub tmrNext_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrNext.Tick
        tmrNext.Enabled = False
        FinishPart()
    End Sub
    ''' <summary>
    ''' Grades the head part, deletes its files, records its history row and advances. If another
    ''' part follows, the welcome message is shown for it.
    ''' </summary>
    Private Sub FinishPart()

        CorrectPart()
        tmrNext.Enabled = False

        If arrParts.Count > 0 Then

            ' ClearDirctories returns False on IO or access errors. The candidate is told a file
            ' is in use and the deletion is retried, with no limit, until it succeeds.
            Do While ClearDirctories(CInt(arrParts(0))) = False
                AgcaMessage.Show(objGlobalKeys.GetKey("key_file_in_use", AGCALanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Error, FormStartPosition.CenterScreen, False)
            Loop

        End If

        MoveToNextPart()

        If arrParts.Count > 0 Then
            ShowReception(9, False)
        End If
    End Sub
    ''' <summary>
    ''' Grades and clears the head part like FinishPart and stops the countdown. It then calls
    ''' ClearHistory for this candidate and exam instead of MoveToNextPart, so no Update is written
    ''' for this last part and no further part is loaded.
    ''' </summary>
    Private Sub FinishExam()

        CorrectPart()
        tmrNext.Enabled = False

        If arrParts.Count > 0 Then
            Do While ClearDirctories(CInt(arrParts(0))) = False
                AgcaMessage.Show(objGlobalKeys.GetKey("key_file_in_use", AGCALanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Error, FormStartPosition.CenterScreen, False)
            Loop
        End If

        timExamTimer.Enabled = False

        Dim adpHistory As New dsDataQueriesTableAdapters.Exam_HistoryTableAdapter
        adpHistory.ClearHistory(objGlobalCandidate.CAN_ID, objGlobalExam.EXAM_ID)

        If arrParts.Count > 0 Then arrParts.RemoveAt(0)
        If arrHistory.Count > 0 Then arrHistory.RemoveAt(0)

    End Sub
    ''' <summary>
    ''' Positions this form relative to the current exam's running application. Windows and Internet
    ''' exams have no application object and pass Nothing.
    ''' </summary>
    Private Sub SetSizeAndLocation()

        Select Case objGlobalCurrentExam
            Case AGCAExams.Access
                SetLocationsOnScreen(Me, objAccessApplication)
            Case AGCAExams.Excel
                SetLocationsOnScreen(Me, objExcelApplication)
            Case AGCAExams.PowerPoint
                SetLocationsOnScreen(Me, objPowerApplication)
            Case AGCAExams.Word
                SetLocationsOnScreen(Me, objWordApplication)
            Case AGCAExams.Windows
                SetLocationsOnScreen(Me, Nothing)
            Case AGCAExams.Internet
                SetLocationsOnScreen(Me, Nothing)
        End Select

    End Sub
    ''' <summary>
    ''' Each unfinished history row adds its part id and history id to the parallel queues. That
    ''' part's questions are merged into tblQuestions, so the queue order follows the row order
    ''' returned by GetDataUnfinished.
    ''' </summary>
    Private Sub PopulateQuestions()

        Dim strTempFieldHidder As String

        Dim adpHistory As New dsDataQueriesTableAdapters.Exam_HistoryTableAdapter
        Dim adpQuestion As New dsDataQueriesTableAdapters.Que_QuestionsTableAdapter

        Dim tblHistory As DataTable = adpHistory.GetDataUnfinished(objGlobalCandidate.CAN_ID, objGlobalExam.EXAM_ID)

        ' Clone copies only the column schema, so tblQuestions starts empty with the same columns
        ' and is filled by the Merge calls below.
        tblQuestions = adpQuestion.GetData.Clone

        For Each drwRow As DataRow In tblHistory.Rows
            arrParts.Add(drwRow.Item("his_part_id"))
            arrHistory.Add(drwRow.Item("his_id"))
            tblQuestions.Merge(adpQuestion.GetDataByPart(drwRow.Item("his_part_id")))
        Next

        intPartsCount = arrParts.Count

        ' Placeholders are replaced longest first: "@@@@" with the exam name, then "@@" with the
        ' part count, then "@" with the first part id. In the reverse order, a single-@
        ' replacement would break the longer tokens; for example, "@@" would become two part ids.
        strTempFieldHidder = IIf(objGlobalCandidate.CAN_Language = Language.Arabic, objGlobalKeys.GetKey(9, AGCALanguage.[Nothing]).Replace("@@@@", objGlobalExam.EXAM_ARABIC_NAME), objGlobalKeys.GetKey(9, AGCALanguage.[Nothing]).Replace("@@@@", objGlobalExam.EXAM_ENGLISH_NAME))
        strTempFieldHidder = strTempFieldHidder.Replace("@@", arrParts.Count)
        strTempFieldHidder = strTempFieldHidder.Replace("@", arrParts(0))

        ' This text stays visible only until ShowCurrentQuestion replaces it with the first page.
        txtQuestionText.Text = strTempFieldHidder

    End Sub
    ''' <summary>
    ''' Builds the pages for the head part. It copies the part's files, decodes and merges each
    ''' question's sub-questions into one page, and resets to the first page. It then labels the
    ''' finish button for a last part or a middle part, starts the part and positions the form.
    ''' </summary>
    Private Sub PopulateSubQuestions()

        If arrParts.Count > 0 Then

            ' The filter reads, for example, "que_part_id = 12". Sorting by que_id sets the page
            ' order.
            Dim drwQuestions() As DataRow = tblQuestions.Select("que_part_id = " & arrParts(0), "que_id")
            Dim tblSubQuestions As DataTable = Nothing

            Dim adpSubQuestion As New dsDataQueriesTableAdapters.Que_Sub_QuestionTableAdapter
            ' If the files cannot be copied, the message is shown and End terminates the whole
            ' application.
            If Not CopyExamFiles(arrParts(0)) Then
                AgcaMessage.Show(objGlobalKeys.GetKey("key_copy_error", AGCALanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                End
            End If
            arrSubQuestions.Clear()

            For Each drwQuestion As DataRow In drwQuestions
                tblSubQuestions = adpSubQuestion.GetDataByQuestion(drwQuestion.Item("que_id"))

                For Each drwSubQuestion As DataRow In tblSubQuestions.Rows
                    ' Each description is decoded in place, using its meta-question value, before
                    ' MergeRTF reads it as RTF.
                    drwSubQuestion.Item("subq_description") = objGlobalTextCompr.Decode(drwSubQuestion.Item("subq_description"), drwSubQuestion.Item("subq_meta_question"))
                Next

                arrSubQuestions.Add(MergeRTF(tblSubQuestions))
            Next

            intCrrentQuestion = 0

            ' A single queued part means this is the last one, so the button shows the finish text
            ' (key 11); otherwise it shows the next-part text (key 10). ShowReception later
            ' compares this text with key_finish_exam to choose the [next-move] wording.
            If arrParts.Count = 1 Then

                btnFinishExam.Text = objGlobalKeys.GetKey(11, AGCALanguage.[Nothing])
                btnFinishExam.StateNormal.Back.Image = My.Resources.Finish_Exam_1
                btnFinishExam.StatePressed.Back.Image = My.Resources.Finish_Exam_1
                btnFinishExam.StateTracking.Back.Image = My.Resources.Finish_Exam_2

            Else

                btnFinishExam.Text = objGlobalKeys.GetKey(10, AGCALanguage.[Nothing])
                btnFinishExam.StateNormal.Back.Image = My.Resources.Next_Part_1
                btnFinishExam.StatePressed.Back.Image = My.Resources.Next_Part_1
                btnFinishExam.StateTracking.Back.Image = My.Resources.Next_Part_2

            End If

            If Not arrParts.IndexOf(arrParts(0)) = 0 Then ShowReception(13)

            ' The part starts only after its files have been copied by CopyExamFiles above.
            StartPart()
            SetSizeAndLocation()

        End If

    End Sub
    ''' <summary>
    ''' Replaces both global report tables with fresh, empty ones, and adds a single info row with
    ''' the candidate, the machine name, the centre id and the English exam name. The question
    ''' report table is left empty here.
    ''' </summary>
    Private Sub PopulateQuestionReport()

        GlobalDeclarations.tblGlobalQuestionReportInfo = New dsDataQueries.QuestionReportInfoDataTable
        GlobalDeclarations.tblGlobalQuestionReport = New dsDataQueries.QuestionReportDataTable

        Dim drwInfo As DataRow = GlobalDeclarations.tblGlobalQuestionReportInfo.NewRow

        drwInfo("rep_can_id") = objGlobalCandidate.CAN_ID
        drwInfo("rep_can_code") = objGlobalCandidate.CAN_Code
        drwInfo("rep_can_name") = objGlobalCandidate.CAN_Name
        drwInfo("rep_computer_name") = My.Computer.Name
        drwInfo("rep_cct_id") = GlobalDeclarations.strGlobalCCTID
        drwInfo("rep_exam") = objGlobalExam.EXAM_ENGLISH_NAME

        GlobalDeclarations.tblGlobalQuestionReportInfo.Rows.Add(drwInfo)

    End Sub
    ''' <summary>
    ''' Strips the shared header and footer from each sub-question's RTF and prefixes it with its
    ''' label. The bodies are joined with the newline resource and wrapped once in header and
    ''' footer, so several RTF fragments become one document. Rows whose plain text is blank after
    ''' stripping are left out.
    ''' </summary>
    Public Function MergeRTF(ByVal tblTempSubQuestions As DataTable) As RichTextBox

        Dim fntQuestion As Font = Button4.Font
        Dim strMetaText As String = ""
        Dim intLength As Integer

        ' The header must match the candidate's language, otherwise the Replace below finds
        ' nothing to strip.
        Dim strHeader As String = My.Resources.strHeader
        If objGlobalCandidate.CAN_Language = Language.English Then strHeader = My.Resources.strHeaderEn

        For Each drwRow As DataRow In tblTempSubQuestions.Rows
            Dim rtfTemp As New RichTextBox
            rtfTemp.Rtf = drwRow.Item("subq_description")
            rtfTemp.Font = fntQuestion
            Dim strTempText As String = rtfTemp.Rtf
            strTempText = strTempText.Replace(strHeader, "")
            strTempText = strTempText.Replace(My.Resources.strFooter, "")
            ' "@" markers and spaces are removed from the label. For example, "@b " becomes "b",
            ' which gives the prefix "(b) - ". An empty label gives no prefix.
            Dim strQuestionChar As String = CStr(drwRow.Item("subq_character")).Replace("@", "").Trim

            If Not strQuestionChar = "" Then strQuestionChar = "(" & strQuestionChar & ") - "

            ' This second box is used only to test whether any visible text remains after
            ' stripping.
            Dim rtfTemp2 As New RichTextBox
            rtfTemp2.Rtf = strTempText
            If Not rtfTemp2.Text.Trim = "" Then strMetaText += strQuestionChar & " " & strTempText & My.Resources.strNewLine
        Next
        ' Removes the separator added after the last kept entry, so separators remain only between
        ' entries.
        intLength = My.Resources.strNewLine.Length
        strMetaText = strMetaText.Remove(strMetaText.Length - intLength, My.Resources.strNewLine.Length)

        Dim rtbMain As New RichTextBox
        rtbMain.Rtf = strHeader & strMetaText & My.Resources.strFooter
        rtbMain.Font = fntQuestion

        Return rtbMain
    End Function
    ''' <summary>
    ''' Renders the current page at the last applied font size. The counter is 1-based; for example,
    ''' index 0 of 5 pages shows "1" and "5".
    ''' </summary>
    Private Sub ShowCurrentQuestion()
        If arrSubQuestions.Count > 0 Then
            txtQuestionText.Text = ""
            txtQuestionText.Rtf = ChangeFont(CType(arrSubQuestions(intCrrentQuestion), System.Windows.Forms.RichTextBox).Rtf, intFontSize)
            lblCurrentQuestionsNo.Text = intCrrentQuestion + 1
            lblTotalQuestions.Text = arrSubQuestions.Count

            btnPrevious.Enabled = IIf(intCrrentQuestion < 0, False, True)
            btnNext.Enabled = IIf(intCrrentQuestion = arrSubQuestions.Count, False, True)
        End If
    End Sub
    ''' <summary>
    ''' Records the head part as done, pops it from both queues, and if a part remains loads and
    ''' shows its pages. datInitial is not reset, so the remaining time carries over from one part
    ''' to the next.
    ''' </summary>
    Private Sub MoveToNextPart()

        timExamTimer.Enabled = False
        Dim adpHistory As New dsDataQueriesTableAdapters.Exam_HistoryTableAdapter

        ' Reads the head entries before they are removed. The history row gets the current time
        ' and the whole minutes left in span, and is identified by arrHistory(0).
        adpHistory.Update(objGlobalCandidate.CAN_ID, Now, 0, span.Minutes, objGlobalExam.EXAM_ID, arrParts(0), True, CLng(arrHistory(0)))

        If arrParts.Count > 0 Then arrParts.RemoveAt(0)
        If arrHistory.Count > 0 Then arrHistory.RemoveAt(0)
        If arrParts.Count > 0 Then
            PopulateSubQuestions()
            ShowCurrentQuestion()
            timExamTimer.Enabled = True
        End If

        strAllQuestion = Nothing
    End Sub
    ''' <summary>
    ''' Recreates the working folder, whose name depends on the candidate's language, for one part.
    ''' Each file row is decompressed with [Temp] replaced by the system temp path; for example,
    ''' "[Temp]q1.docx" becomes the temp folder plus "q1.docx". Returns False if any DecompressFile
    ''' call fails, but still processes the remaining rows.
    ''' </summary>
    Private Function CopyExamFiles(ByVal intPartID As Integer) As Boolean
        Dim adpQueFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter

        Dim tblQuestionFiles As DataTable = adpQueFiles.GetDataByPartID(intPartID)

        Dim TxtComp As New TextCompressor
        Dim bolReturn As Boolean = True

        Dim strDirectory As String = "C:\Valtezo"

        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            strDirectory = "C:\كامبردج"
        End If

        Try
            If My.Computer.FileSystem.DirectoryExists(strDirectory) Then
                ' Any leftover folder from a previous part is deleted permanently. If that fails,
                ' the in-use message is shown and End terminates the application.
                My.Computer.FileSystem.DeleteDirectory(strDirectory, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            AgcaMessage.Show(objGlobalKeys.GetKey("key_file_in_use", AGCALanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Error, FormStartPosition.CenterScreen, False)
            End
        End Try
        For Each drwFiles As DataRow In tblQuestionFiles.Rows
            If Not TxtComp.DecompressFile(CStr(drwFiles.Item("file_path")).Replace("[Temp]", System.IO.Path.GetTempPath)) Then
                bolReturn = False
            End If
            If CStr(drwFiles.Item("file_path")).ToLower.EndsWith(".zip") Then
                ' Zip rows are also extracted to C:\, using the raw path without the [Temp]
                ' substitution.
                TextCompressor.Decompress(CStr(drwFiles.Item("file_path")), "C:\", "")

                If objGlobalCurrentExam = AGCAExams.Windows Then
                    ' For the Windows exam, the extracted folder, named by the zip path without
                    ' ".zip", is renamed to the working folder. RenameDirectory takes only a new
                    ' name, so the "C:\" prefix is stripped first.
                    My.Computer.FileSystem.RenameDirectory(CStr(drwFiles.Item("file_path")).ToLower.Replace(".zip", ""), strDirectory.Replace("C:\", ""))
                End If

            End If
        Next

        ' Ensures the working folder exists even when no zip created it.
        If Not My.Computer.FileSystem.DirectoryExists(strDirectory) Then
            My.Computer.FileSystem.CreateDirectory(strDirectory)
        End If

        Return bolReturn
    End Function

    Delegate Sub delgMoveToNextPart()
    ''' <summary>
    ''' Deletes a part's working files after ending the listed processes. It returns False on IO or
    ''' access errors so that callers can prompt and retry; any other exception is rethrown.
    ''' </summary>
    Private Function ClearDirctories(ByVal intPartID As Integer) As Boolean

        EndOfficeProcesses()

        ' Process.Kill does not wait for exit, so this spins until no listed process remains. A
        ' fixed five-second pause follows before anything is deleted.
        Do While StillInProcess()
        Loop
        System.Threading.Thread.Sleep(5000)

        Dim strDirectory As String = "C:\Valtezo"

        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            strDirectory = "C:\كامبردج"
        End If

        Try
            If objGlobalCurrentExam = AGCAExams.Windows Then

                Dim directory As New IO.DirectoryInfo(strDirectory)
                For Each File As IO.FileInfo In directory.GetFiles("*.*", IO.SearchOption.AllDirectories)

                    Dim fileInfo As New IO.FileInfo(File.FullName)
                    Dim strFpath As String = File.FullName
                    ' Attributes are reset to Normal first because deleting a read-only file
                    ' throws UnauthorizedAccessException.
                    IO.File.SetAttributes(strFpath, IO.FileAttributes.Normal)
                    fileInfo.Delete()

                Next

                Dim info As IO.DirectoryInfo = New IO.DirectoryInfo(strDirectory)
                If Not info Is Nothing Then
                    Dim subDirectoryEntries As IO.DirectoryInfo() = info.GetDirectories
                    For Each subDirectoryEntry As IO.DirectoryInfo In subDirectoryEntries
                        ' The comparison is exact equality. Only subfolders whose attributes are
                        ' exactly Directory plus ReadOnly get cleared and deleted here; the rest
                        ' go with the recursive delete below.
                        If subDirectoryEntry.Attributes = (IO.FileAttributes.Directory Or IO.FileAttributes.ReadOnly) Then
                            subDirectoryEntry.Attributes = IO.FileAttributes.Directory
                            subDirectoryEntry.Delete(True)
                        End If

                    Next
                End If
                If My.Computer.FileSystem.DirectoryExists(strDirectory) Then
                    info.Delete(True)
                End If
                Return True
            End If

            Dim adpQueFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter

            Dim tblQuestionFiles As DataTable = adpQueFiles.GetDataByPartID(intPartID)

            Dim strDir As String()

            For Each drwFiles As DataRow In tblQuestionFiles.Rows
                ' The path is split before the [Temp] substitution. Only the final Else branch
                ' uses the segments.
                strDir = CStr(drwFiles.Item("file_path")).Split("\")
                If CStr(drwFiles.Item("file_path")).Contains("[Temp]") Then
                    drwFiles.Item("file_path") = drwFiles.Item("file_path").Replace("[Temp]", System.IO.Path.GetTempPath)
                    If My.Computer.FileSystem.FileExists(drwFiles.Item("file_path")) Then
                        Dim fileTemp As New IO.FileInfo(CStr(drwFiles.Item("file_path")))
                        fileTemp.Delete()
                    End If

                ElseIf CStr(drwFiles.Item("file_path")).ToLower.EndsWith(".zip") Then

                    ' The extracted folder is the zip path lowercased with ".zip" removed. For
                    ' example, "C:\Parts\P1.zip" becomes "c:\parts\p1", which still matches
                    ' because Windows paths ignore case.
                    If My.Computer.FileSystem.DirectoryExists(CStr(drwFiles.Item("file_path")).ToLower.Replace(".zip", "")) Then
                        Dim info As IO.DirectoryInfo = New IO.DirectoryInfo(CStr(drwFiles.Item("file_path")).ToLower.Replace(".zip", ""))

                        info.Delete(True)

                    End If

                Else

                    ' This rebuilds the file's parent folder by joining every segment but the
                    ' last. For example, "C:\Valtezo\Part3\a.docx" becomes "C:\Valtezo\Part3".
                    Dim strDir2 As String = ""
                    For i As Integer = 0 To strDir.Length - 2
                        strDir2 += strDir(i)
                        If Not i = strDir.Length - 2 Then strDir2 += "\"
                    Next
                    If My.Computer.FileSystem.DirectoryExists(strDir2) Then
                        ' For the Internet exam, the parent folder is kept and only its top-level
                        ' files are deleted; other exams delete the whole folder.
                        If Not objGlobalCurrentExam = AGCAExams.Internet Then
                            Dim info As IO.DirectoryInfo = New IO.DirectoryInfo(strDir2)
                            If Not info Is Nothing Then
                                Dim subDirectoryEntries As IO.DirectoryInfo() = info.GetDirectories
                                For Each subDirectoryEntry As IO.DirectoryInfo In subDirectoryEntries
                                    If subDirectoryEntry.Attributes = (IO.FileAttributes.Directory Or IO.FileAttributes.ReadOnly) Then
                                        subDirectoryEntry.Attributes = IO.FileAttributes.Directory
                                        subDirectoryEntry.Delete(True)
                                    End If
                                Next
                            End If

                            If My.Computer.FileSystem.DirectoryExists(strDir2) Then
                                info.Delete(True)
                            End If
                        Else
                            Dim info As New IO.DirectoryInfo(strDir2)
                            For Each fil As System.IO.FileInfo In info.GetFiles
                                Dim strFpath As String = fil.FullName
                                IO.File.SetAttributes(strFpath, IO.FileAttributes.Normal)
                                fil.Delete()
                            Next
                        End If

                    End If
                End If
            Next

            ' The working folder itself is removed last, except for the Internet exam.
            If My.Computer.FileSystem.DirectoryExists(strDirectory) Then

                If Not objGlobalCurrentExam = AGCAExams.Internet Then
                    Dim info As IO.DirectoryInfo = New IO.DirectoryInfo(strDirectory)

                    If Not info Is Nothing Then
                        Dim subDirectoryEntries As IO.DirectoryInfo() = info.GetDirectories
                        For Each subDirectoryEntry As IO.DirectoryInfo In subDirectoryEntries
                            If subDirectoryEntry.Attributes = (IO.FileAttributes.Directory Or IO.FileAttributes.ReadOnly) Then
                                subDirectoryEntry.Attributes = IO.FileAttributes.Directory
                                subDirectoryEntry.Delete(True)
                            End If

                        Next
                    End If
                    If My.Computer.FileSystem.DirectoryExists(strDirectory) Then

                        info.Delete(True)

                    End If
                End If
            End If

            Return True

        Catch ioex As IO.IOException
            Return False
        Catch unauthex As UnauthorizedAccessException
            Return False
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Builds a message from a key, fills its placeholders, and overlays it on the whole form as a
    ''' Reception control. It reads arrParts(0) directly, so at least one part must be queued.
    ''' </summary>
    Private Sub ShowReception(ByVal intKeyID As Integer, Optional ByVal IsFirstPart As Boolean = True)

        Me.Text = IIf(objGlobalCandidate.CAN_Language = Language.English, objGlobalExam.EXAM_ENGLISH_NAME, objGlobalExam.EXAM_ARABIC_NAME)
        lblPartID.Text = arrParts(0)

        Dim strTempReception As String = objGlobalKeys.GetKey(intKeyID, AGCALanguage.[Nothing])
        Dim rtfTempReception As New RichTextBox
        Dim intPartID As Integer = 0

        If arrParts.Count > 0 Then

            ' The part number counts from the total. For example, with EXAM_PARTS_NO of 4 and 3
            ' parts still queued, 4 - 3 + 1 gives part 2.
            intPartNumber = objGlobalExam.EXAM_PARTS_NO - arrParts.Count + 1
            intPartID = arrParts(0)

        End If

        rtfTempReception.RightToLeft = RightToLeft.Yes

        rtfTempReception.Text = strTempReception

        rtfTempReception.Text = IIf(objGlobalCandidate.CAN_Language = Language.Arabic, rtfTempReception.Text.Replace("[exam-name]", objGlobalExam.EXAM_ARABIC_NAME), rtfTempReception.Text.Replace("[exam-name]", objGlobalExam.EXAM_ENGLISH_NAME))
        rtfTempReception.Text = rtfTempReception.Text.Replace("[parts-count]", intPartsCount)
        rtfTempReception.Text = rtfTempReception.Text.Replace("[part-number]", intPartNumber)
        rtfTempReception.Text = rtfTempReception.Text.Replace("[part-id]", intPartID)
        rtfTempReception.Text = rtfTempReception.Text.Replace("[button-text]", btnFinishExam.Text)
        rtfTempReception.Text = rtfTempReception.Text.Replace("[object]", GetObjectName)

        ' Whether PopulateSubQuestions labelled the button as finish or as next part decides the
        ' [next-move] wording.
        If btnFinishExam.Text = objGlobalKeys.GetKey("key_finish_exam", AGCALanguage.[Nothing]) Then
            rtfTempReception.Text = rtfTempReception.Text.Replace("[next-move]", objGlobalKeys.GetKey("key_finish_exam", AGCALanguage.[Nothing]))
        Else
            rtfTempReception.Text = rtfTempReception.Text.Replace("[next-move]", objGlobalKeys.GetKey("key_move_next", AGCALanguage.[Nothing]))
        End If

        ' "####" in a stored message marks a line break.
        rtfTempReception.Text = rtfTempReception.Text.Replace("####", vbCr)

        lblPartNumber.Text = intPartNumber

        ' The control is docked to fill the form and brought to front, so it covers the question
        ' view until dismissed. Its OK button gets focus.
        Dim rcpReception As New Reception(rtfTempReception.Text)

        rcpReception.BringToFront()
        rcpReception.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(rcpReception)
        rcpReception.BringToFront()

        rcpReception.btnOk.Focus()

    End Sub

    ''' <summary>
    ''' Maps pairs of exam ids to the noun used for the [object] placeholder, in the candidate's
    ''' language. Ids 11, 12, 13 and 15 get the same generic text as any unlisted id.
    ''' </summary>
    Private Function GetObjectName() As String

        Dim strReturn As String = ""

        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            Select Case objGlobalExam.EXAM_ID
                Case 1, 7
                    strReturn = "ورقة العمل"
                Case 3, 8
                    strReturn = "المستند"
                Case 4, 16
                    strReturn = "المتصفح"
                Case 5, 9
                    strReturn = "قاعدة البيانات"
                Case 6, 10
                    strReturn = "العروض التقديمية"
                Case 11, 12
                    strReturn = "اي ملف"
                Case 13, 15
                    strReturn = "اي ملف"
                Case Else
                    strReturn = "اي ملف"
            End Select
        Else
            Select Case objGlobalExam.EXAM_ID
                Case 1, 7
                    strReturn = "work sheet"
                Case 3, 8
                    strReturn = "document"
                Case 4, 16
                    strReturn = "internet explorer"
                Case 5, 9
                    strReturn = "data base"
                Case 6, 10
                    strReturn = "power point"
                Case 11, 12
                    strReturn = "any file"
                Case 13, 15
                    strReturn = "any file"
                Case Else
                    strReturn = "any file"
            End Select
        End If

        Return strReturn

    End Function
    ''' <summary>
    ''' The part class is found by name; for example, part 12 resolves "Part_12". Any failure to
    ''' create or start it shows the fixed message and ends the application.
    ''' </summary>
    Private Sub StartPart()
        Try
            Dim objPart As Object = ObjectFinder.CreateObject("Part_" & arrParts(0))
            DirectCast(objPart, PartsBase).StartPart(CInt(arrParts(0)))
        Catch ex As Exception
            MessageBox.Show("The office version you have enables you to only run the IT, Internet and Windows exams")
            End
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same name lookup as StartPart to grade the head part. It has no handler, so
    ''' exceptions reach the calling tick. With an empty queue it does nothing.
    ''' </summary>
    Private Sub CorrectPart()

        If arrParts.Count > 0 Then
            Dim objPart As Object = ObjectFinder.CreateObject("Part_" & arrParts(0))
            DirectCast(objPart, PartsBase).CorrectPart(CInt(arrParts(0)))
        End If

    End Sub
    ''' <summary>
    ''' Kills every process whose upper-cased name is in the list. The list must stay identical to
    ''' the one in StillInProcess, or ClearDirctories would wait on different processes than those
    ''' killed here.
    ''' </summary>
    Private Sub EndOfficeProcesses()
        For Each poProcess As Process In Process.GetProcesses
            Try
            If poProcess.ProcessName.ToUpper = "MSACCESS" Or _
            poProcess.ProcessName.ToUpper = "WINWORD" Or _
            poProcess.ProcessName.ToUpper = "EXCEL" Or _
            poProcess.ProcessName.ToUpper = "POWERPNT" Or _
            poProcess.ProcessName.ToUpper = "MSTORDB" Or _
            poProcess.ProcessName.ToUpper = "MSTORE" Or _
            poProcess.ProcessName.ToUpper = "IEXPLORE" Or _
            poProcess.ProcessName.ToUpper = "MSPVIEW" Or _
            poProcess.ProcessName.ToUpper = "MSOHELP" Then
                poProcess.Kill()
            End If
            Catch ex As InvalidOperationException ' the process ended while the list was read
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Returns True at the first listed process still running, and False once none remains.
    ''' </summary>
    Private Function StillInProcess() As Boolean
        For Each poProcess As Process In Process.GetProcesses
            Try
            If poProcess.ProcessName.ToUpper = "MSACCESS" Or _
            poProcess.ProcessName.ToUpper = "WINWORD" Or _
            poProcess.ProcessName.ToUpper = "EXCEL" Or _
            poProcess.ProcessName.ToUpper = "POWERPNT" Or _
            poProcess.ProcessName.ToUpper = "MSTORDB" Or _
            poProcess.ProcessName.ToUpper = "MSTORE" Or _
            poProcess.ProcessName.ToUpper = "IEXPLORE" Or _
            poProcess.ProcessName.ToUpper = "MSPVIEW" Or _
            poProcess.ProcessName.ToUpper = "MSOHELP" Then
                Return True
            End If
            Catch ex As InvalidOperationException ' the process ended while the list was read
            End Try
        Next
        Return False
    End Function
    ''' <summary>
    ''' Stores the requested size, then doubles it because RTF \fs values count half-points. For
    ''' example, 11 becomes "fs22", replacing each "fs" followed by two digits, such as "\fs20".
    ''' </summary>
    Private Function ChangeFont(ByVal strTextRTF As String, ByVal intTempFontSize As Integer) As String

        intFontSize = intTempFontSize

        intTempFontSize = intTempFontSize * 2

        Return System.Text.RegularExpressions.Regex.Replace(strTextRTF, "fs[0-9][0-9]", "fs" & intTempFontSize)

    End Function
    ''' <summary>
    ''' For Arabic candidates only: it localizes the button texts, switches the panels and question
    ''' box to right-to-left, and swaps the Next and Previous positions and images to suit the
    ''' reading direction.
    ''' </summary>
    Private Sub Populate()
        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            btnPrevious.Text = objGlobalKeys.GetKey("key_previous", AGCALanguage.[Nothing])
            btnNext.Text = objGlobalKeys.GetKey("key_next", AGCALanguage.[Nothing])
            btnActualSize.Text = objGlobalKeys.GetKey("key_actual_size", AGCALanguage.[Nothing])
            btnZoom.Text = objGlobalKeys.GetKey("key_zoom", AGCALanguage.[Nothing])

            pnlCanInfo.BackgroundImage = My.Resources.L_Q
            TableLayoutPanel1.RightToLeft = RightToLeft.Yes

            pnlLogo.BackgroundImage = My.Resources.R_Q
            TableLayoutPanel2.RightToLeft = RightToLeft.Yes

            txtQuestionText.RightToLeft = RightToLeft.Yes

            ' The temporary copy keeps Next's original location so that the two buttons can trade
            ' places.
            Dim MyPoint As Point = btnNext.Location
            btnNext.Location = New Point(btnPrevious.Location.X, btnPrevious.Location.Y)
            btnPrevious.Location = New Point(MyPoint.X, MyPoint.Y)

            btnNext.StateNormal.Back.Image = My.Resources.Previous_1
            btnNext.StatePressed.Back.Image = My.Resources.Previous_1
            btnNext.StateTracking.Back.Image = My.Resources.Previous_2

            btnPrevious.StateNormal.Back.Image = My.Resources.Next_1
            btnPrevious.StatePressed.Back.Image = My.Resources.Next_1
            btnPrevious.StateTracking.Back.Image = My.Resources.Next_2

        End If
    End Sub

    ''' <summary>
    ''' Each tick calls ExamForms.DisablePrintScreenAndInternetExplorer again for as long as the
    ''' timer runs.
    ''' </summary>
    Private Sub tmrPrintScreen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPrintScreen.Tick
        ExamForms.DisablePrintScreenAndInternetExplorer()
    End Sub
End Class
