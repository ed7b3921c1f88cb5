' Runs the question side of an IT exam form: it loads twenty questions for the candidate's
' language, decodes their texts, shows one at a time, records chosen answers and flags, then
' scores the attempt and builds report tables. Each question's status is stored as a 0–3 code in
' its navigation button's AccessibleDescription, and CountStatistics re-tallies those codes after
' every save or flag change. Answers live in tblQuestions' User_Answer column at row
' intCurrentQuestionNumber - 1, so that field is 1-based and must be set before showing, saving or
' flagging. FinishExam reads the same column to compute the mark, then hides this form and shows
' frmResult.
Partial Class frmITExam
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Status codes kept in each question button's AccessibleDescription; Answered (1) plus Flaged
    ''' (2) gives AnsweredAndFlaged (3), so flagging and answering combine like bits.
    ''' </summary>
    Private Enum QuestionState
        Unanswered = 0
        Answered = 1
        Flaged = 2
        AnsweredAndFlaged = 3
    End Enum

#Region "Buttons events"
    ''' <summary>
    ''' The button's caption acts as the toggle state: while it reads the "set flag" text a click
    ''' adds the flag, otherwise it removes it. Adding keeps the answered part (1→3, 0→2); removing
    ''' drops it back (3→1, 2→0) and restores the matching palette. Caption alignment is switched
    ''' only for English, Near while the flag is shown and Center otherwise.
    ''' </summary>
    Private Sub btnFlag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFlag.Click
        Dim objButton As ComponentFactory.Krypton.Toolkit.KryptonCheckButton = Me.GetCurrentQuestionButton(intCurrentQuestionNumber)
        If Me.btnFlag.Text = objGlobalKeys.GetKey("key_set_flag", AGCALanguage.[Nothing]) Then
            If objButton.AccessibleDescription = 1 Or objButton.AccessibleDescription = 3 Then
                objButton.AccessibleDescription = 3
            Else
                objButton.AccessibleDescription = 2
            End If
            objButton.Palette = PaletteFlag
            Me.picFlag.Image = My.Resources.Set_Flag_Icon
            Me.btnFlag.Text = objGlobalKeys.GetKey("key_remove_flag", AGCALanguage.[Nothing])
            If objGlobalCandidate.CAN_Language = Language.English Then
                Me.btnFlag.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
                Me.btnFlag.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
                Me.btnFlag.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
            End If
        Else
            If objButton.AccessibleDescription = 1 Or objButton.AccessibleDescription = 3 Then
                objButton.AccessibleDescription = 1
                objButton.Palette = PaletteAnswered
            Else
                objButton.AccessibleDescription = 0
                objButton.Palette = PaletteUnaswerd
            End If
            Me.picFlag.Image = Nothing
            If objGlobalCandidate.CAN_Language = Language.English Then
                Me.btnFlag.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
                Me.btnFlag.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
                Me.btnFlag.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
            End If
            Me.btnFlag.Text = objGlobalKeys.GetKey("key_set_flag", AGCALanguage.[Nothing])
        End If
        ' Refreshes the answered, flagged and unanswered labels from the updated button codes.
        Me.CountStatistics()
    End Sub

    Private Sub btnSaveAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAnswer.Click
        ' With no option chosen, nothing is stored and the error label stays visible until a later
        ' save succeeds.
        If radQ1.Checked = False And radQ2.Checked = False And radQ3.Checked = False And radQ4.Checked = False Then
            Me.lblErrors.Text = objGlobalKeys.GetKey("key_no_answer", AGCALanguage.[Nothing])
            Me.lblErrors.Visible = True
            Exit Sub
        Else
            Me.lblErrors.Text = ""
            Me.lblErrors.Visible = False
        End If

        ' Options 1–4 map to radQ1–radQ4; FinishExam compares this number with Correct_answer.
        If radQ1.Checked Then
            tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 1
        ElseIf radQ2.Checked Then
            tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 2
        ElseIf radQ3.Checked Then
            tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 3
        ElseIf radQ4.Checked Then
            tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 4
        Else
            tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 0
        End If
        ' Saving always sets code 1, so an existing flag on this question is cleared and the flag
        ' button is reset to its "set flag" state to match.
        Dim objButton As ComponentFactory.Krypton.Toolkit.KryptonCheckButton = Me.GetCurrentQuestionButton(intCurrentQuestionNumber)
        objButton.Palette = PaletteAnswered
        objButton.AccessibleDescription = 1
        Me.picFlag.Image = Nothing
        Me.btnFlag.Text = objGlobalKeys.GetKey("key_set_flag", AGCALanguage.[Nothing])
        If objGlobalCandidate.CAN_Language = Language.English Then
            Me.btnFlag.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
            Me.btnFlag.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
            Me.btnFlag.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        End If
        CountStatistics()
    End Sub
#End Region

#Region "Custom methods"

    ''' <summary>
    ''' Fetches the candidate-language questions, copies twenty of them into a schema-only clone,
    ''' then decodes the question and option texts in place using each row's meta_Data. User_Answer
    ''' and Flag are reset to 0 so every question starts unanswered.
    ''' </summary>
    Private Function GetITQuestion() As DataTable
        Dim tbl As New dsDataQueriesTableAdapters.Que_IT_QuestionsTableAdapter
        Dim tblTemp As DataTable = tbl.GetData(objGlobalCandidate.CAN_Language)
        Dim tblReturn As DataTable = tblTemp.Clone
        FillRandomly(tblReturn, tblTemp)
        For Each r As DataRow In tblReturn.Rows
            r("Question") = objGlobalTextCompr.Decode(r("Question"), r("meta_Data"))
            r("A") = objGlobalTextCompr.Decode(r("A"), r("meta_Data"))
            r("B") = objGlobalTextCompr.Decode(r("B"), r("meta_Data"))
            r("C") = objGlobalTextCompr.Decode(r("C"), r("meta_Data"))
            r("D") = objGlobalTextCompr.Decode(r("D"), r("meta_Data"))
            r("User_Answer") = 0
            r("Flag") = 0
        Next
        Return tblReturn
    End Function

    ''' <summary>
    ''' Copies the rows at positions 0–19 of the language-filtered selection into tblOriginal,
    ''' skipping any row whose first column already appears there. The source must hold at least
    ''' twenty matching rows, otherwise indexing rowsTemp fails.
    ''' </summary>
    Private Sub FillRandomly(ByRef tblOriginal As DataTable, ByVal tblTemp As DataTable)
        Dim x As Integer
        ' The language enum is converted to its integer value to build the DataTable filter
        ' expression.
        Dim rowsTemp() As DataRow = tblTemp.Select("que_language = " & CType(objGlobalCandidate.CAN_Language, Integer))
        x = 0
        While x < 20
            Dim row As DataRow = rowsTemp(x)
            If Not IsContain(tblOriginal, row) Then
                tblOriginal.ImportRow(row)
                x += 1
            End If
        End While
    End Sub

    ''' <summary>
    ''' Linear scan comparing only the first column of each row, treated as the row's identity.
    ''' </summary>
    Private Function IsContain(ByVal tblOriginal As DataTable, ByVal row As DataRow) As Boolean
        For Each rowContain As DataRow In tblOriginal.Rows
            If rowContain.Item(0) = row.Item(0) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Fills the screen width and the screen height minus 30 pixels, then maximizes and disables
    ''' the close button so the form cannot be dismissed from its title bar.
    ''' </summary>
    Private Sub SetSizeOfMe()
        Me.Location = New Point(0, 0)
        Me.Width = My.Computer.Screen.Bounds.Width
        Me.Height = My.Computer.Screen.Bounds.Height - 30
        Me.WindowState = FormWindowState.Maximized
        ExamForms.DisableCloseButton(Me)
    End Sub

    ''' <summary>
    ''' The number label shows intQuestionID + 1, while the texts and saved answer come from row
    ''' intCurrentQuestionNumber - 1. A null, empty or out-of-range User_Answer leaves all four
    ''' options unchecked; 1–4 checks the matching option.
    ''' </summary>
    Public Sub ShowCurrentQuestion(ByVal intQuestionID As Integer)

        Me.lblQuestionNo.Text = intQuestionID + 1
        Me.lblQuestionText.Text = tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("question")
        Me.lblAtext.Text = tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("A")
        Me.lblBtext.Text = tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("B")
        Me.lblCtext.Text = tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("C")
        Me.lblDtext.Text = tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("D")
        If IsDBNull(tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer")) Then
            Me.radQ1.Checked = False
            Me.radQ2.Checked = False
            Me.radQ3.Checked = False
            Me.radQ4.Checked = False
        Else
            If tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = "" Then
                Me.radQ1.Checked = False
                Me.radQ2.Checked = False
                Me.radQ3.Checked = False
                Me.radQ4.Checked = False
            ElseIf tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 1 Then
                Me.radQ1.Checked = True
            ElseIf tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 2 Then
                Me.radQ2.Checked = True
            ElseIf tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 3 Then
                Me.radQ3.Checked = True
            ElseIf tblQuestions.Rows(intCurrentQuestionNumber - 1).Item("User_Answer") = 4 Then
                Me.radQ4.Checked = True
            Else
                Me.radQ1.Checked = False
                Me.radQ2.Checked = False
                Me.radQ3.Checked = False
                Me.radQ4.Checked = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates fresh report tables on each call: one info row for the candidate, exam and computer,
    ''' then one row per question in table order. Each correct answer adds 5 marks, so twenty
    ''' correct answers give 100; for example, 14 correct yields 70. The total is stored on the
    ''' candidate before control passes to frmResult.
    ''' </summary>
    Private Function FinishExam() As Integer
        Dim dblMark As Double = 0
        Dim intS As Integer
        tblGlobalQuestionReportInfo = New dsDataQueries.QuestionReportInfoDataTable
        tblGlobalQuestionReport = New dsDataQueries.QuestionReportDataTable

        Dim r1 As DataRow = tblGlobalQuestionReportInfo.NewRow
        r1.Item("rep_can_id") = objGlobalCandidate.CAN_ID
        r1.Item("rep_can_code") = objGlobalCandidate.CAN_Code
        r1.Item("rep_can_name") = objGlobalCandidate.CAN_Name
        r1.Item("rep_computer_name") = My.Computer.Name
        r1.Item("rep_cct_id") = strGlobalCCTID
        r1.Item("rep_exam") = objGlobalExam.EXAM_ENGLISH_NAME
        tblGlobalQuestionReportInfo.Rows.Add(r1)

        Dim r As DataRow = tblGlobalQuestionReport.NewRow
        intS = 1
        Dim rndPart As New Random
        ' Random.Next(1, 20) excludes its upper bound, so the shared part id ranges from 1 to 19.
        Dim intPartRandom As Integer = rndPart.Next(1, 20)
        For Each row As DataRow In tblQuestions.Rows
            If row.Item("User_Answer") = row.Item("Correct_answer") Then
                dblMark += 5
            End If
            r = tblGlobalQuestionReport.NewRow
            r.Item("rep_sub_ques_id") = intS
            r.Item("rep_answer") = CBool(row.Item("User_Answer") = row.Item("Correct_answer"))
            ' Stores one of two fixed Arabic labels, chosen by the same correct-answer comparison
            ' as rep_answer.
            r.Item("rep_ques_report") = IIf(row.Item("User_Answer") = row.Item("Correct_answer"), "اجابة صحيحة", "إجابة خاطئة")
            r.Item("rep_part_id") = intPartRandom
            r.Item("rep_part_number") = ""
            r.Item("rep_ques_id") = intS
            tblGlobalQuestionReport.Rows.Add(r)
            intS += 1
        Next
        objGlobalCandidate.Can_Mark = dblMark
        Me.Hide()
        frmResult.Show()
    End Function

    ''' <summary>
    ''' Applies localized captions from the key store, then forces a right-to-left layout with the
    ''' Arabic question-table background and Tahoma fonts, whatever the candidate's language.
    ''' </summary>
    Private Sub Populate()
        Me.Text = objGlobalExam.EXAM_ARABIC_NAME
        Me.btnSaveAnswer.Text = objGlobalKeys.GetKey("key_save_answer", AGCALanguage.[Nothing])
        Me.btnNextQuestion.Text = objGlobalKeys.GetKey("key_next_question", AGCALanguage.[Nothing])
        Me.btnFlag.Text = objGlobalKeys.GetKey("key_set_flag", AGCALanguage.[Nothing])
        Me.btnFinishExam.Text = objGlobalKeys.GetKey("key_finish_exam", AGCALanguage.[Nothing])
        Me.lblQuestion.Text = objGlobalKeys.GetKey("key_question", AGCALanguage.[Nothing])
        Me.lblCanNameH.Text = objGlobalKeys.GetKey("key_can_name", AGCALanguage.[Nothing])
        Me.lblTimeH.Text = objGlobalKeys.GetKey("key_exam_duration", AGCALanguage.[Nothing])
        Me.TableLayoutMain.Location = New Point(140, Me.TableLayoutMain.Location.Y)
        Me.Panel3.BackgroundImage = My.Resources.Questions_Table_Ar
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblCanNameH.Font = New Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCopyrights.Font = New Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblTimeH.Font = New Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutLegend.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutCopyrights.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    End Sub

    ''' <summary>
    ''' Tallies the status codes across the buttons in TableLayoutButtons; every control there must
    ''' be a KryptonCheckButton or the loop's cast fails. Code 3 counts toward both answered and
    ''' flagged, so with twenty buttons where 4 are code 3 and 10 are code 1, Answered shows 14 and
    ''' Flags includes those 4.
    ''' </summary>
    Private Sub CountStatistics()
        Dim intAnswered As Integer = 0
        Dim intFlaged As Integer
        Dim intUnswered As Integer = 0
        intFlaged = 0
        For Each obj As ComponentFactory.Krypton.Toolkit.KryptonCheckButton In Me.TableLayoutButtons.Controls
            Select Case obj.AccessibleDescription
                Case 1
                    intAnswered += 1
                Case 2
                    intFlaged += 1
                Case 0
                    intUnswered += 1
                Case 3
                    intFlaged += 1
                    intAnswered += 1
            End Select
        Next
        Me.lblUnanswered.Text = intUnswered
        Me.lblAnswered.Text = intAnswered
        Me.lblFlags.Text = intFlaged
    End Sub

#End Region

End Class
