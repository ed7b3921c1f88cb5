Imports System.Reflection

''' <summary>
''' The demo path: login, the exam list, the IT exam and the result screen.
''' </summary>
Public Class ITExamTests
    Implements IDisposable

    Public Sub New()
        FreshDatabase()
        objGlobalCenter = New Center
        objGlobalCandidate = New Candidate("C100", "Demo", Language.English, Level.Foundation)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.frmExamsList = Nothing
        Forms.frmITExam = Nothing
        Forms.frmResult = Nothing
    End Sub

    Private Function StartITExam() As frmITExam
        Dim frmList As frmExamsList = Shown(Forms.frmExamsList)
        frmList.lstExams.SelectedValue = 13
        frmList.btnStartExam.PerformClick()
        Application.DoEvents()
        Return Forms.frmITExam
    End Function

    <Fact>
    Public Sub DemoLoginListsTheDemoExams()
        objGlobalCandidate = Nothing
        Using frm = Shown(New frmLogin)
            frm.txtCanCode.Text = "C100"
            frm.txtCanPassword.Text = "DEMO"
            frm.btnLogin.PerformClick()
            Application.DoEvents()
            Assert.False(frm.Visible)
        End Using
        Assert.Equal("C100", objGlobalCandidate.CAN_Name)
        Assert.True(Forms.frmExamsList.Visible)
        Assert.Equal(New dsDataQueriesTableAdapters.Exam_Exams_InfoTableAdapter().GetDataByLevel(2).Rows.Count, Forms.frmExamsList.lstExams.Items.Count)
        ' Each listed exam runs: IT from its questions, any other from its parts.
        For Each rowExam As DataRowView In Forms.frmExamsList.lstExams.Items
            Dim intExamID As Integer = rowExam("exam_id")
            Assert.True(intExamID = 13 OrElse intExamID = 15 OrElse New dsDataQueriesTableAdapters.Exam_partsTableAdapter().GetDataByExam(intExamID, 2).Rows.Count > 0, "exam " & intExamID)
        Next
    End Sub

    <Fact>
    Public Sub ITExamOpensOnItsFirstQuestion()
        Dim frm As frmITExam = StartITExam()
        Assert.True(frm.Visible)
        Assert.Equal(20, frm.TableLayoutButtons.Controls.Count)
        Dim tblEnglish As DataTable = New dsDataQueriesTableAdapters.Que_IT_QuestionsTableAdapter().GetData("2")
        Assert.Equal(tblEnglish.Rows(0)("Question"), frm.lblQuestionText.Text)
        Assert.Equal(tblEnglish.Rows(0)("D"), frm.lblDtext.Text)
        Assert.True(frm.timExamTimer.Enabled)
    End Sub

    <Fact>
    Public Sub AnswersAndFlagsAreCounted()
        Dim frm As frmITExam = StartITExam()
        ' Clicking an answer's text chooses it.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.lblCtext, {EventArgs.Empty})
        Assert.True(frm.radQ3.Checked)
        frm.btnSaveAnswer.PerformClick()
        Assert.Equal("1", frm.lblAnswered.Text)
        Assert.Equal("19", frm.lblUnanswered.Text)

        frm.btnNextQuestion.PerformClick()
        Assert.Equal("2", frm.lblQuestionNo.Text)
        frm.btnFlag.PerformClick()
        Assert.Equal("1", frm.lblFlags.Text)
        Assert.Equal("18", frm.lblUnanswered.Text)
        frm.btnFlag.PerformClick()
        Assert.Equal("0", frm.lblFlags.Text)
        Assert.Equal("19", frm.lblUnanswered.Text)
    End Sub

    <Fact>
    Public Sub FinishShowsTheMarkAndWritesTheFiles()
        Dim frm As frmITExam = StartITExam()
        Dim strCorrect As String = New dsDataQueriesTableAdapters.Que_IT_QuestionsTableAdapter().GetData("2").Rows(0)("Correct_Answer")
        Dim arrRadios As RadioButton() = {frm.radQ1, frm.radQ2, frm.radQ3, frm.radQ4}
        arrRadios(CInt(strCorrect) - 1).Checked = True
        frm.btnSaveAnswer.PerformClick()
        ' The program writes beside the running executable.
        Dim strReports As String = Path.Combine(Application.StartupPath, "LocalData", "Demo", "Exam Reports")
        If Directory.Exists(strReports) Then Directory.Delete(strReports, True)

        Dim answered = AnswerMessageBoxes(DialogResult.Yes)
        frm.btnFinishExam.PerformClick()
        Assert.Equal(1, answered())
        Application.DoEvents()

        Dim frmResultShown As frmResult = Forms.frmResult
        Assert.True(frmResultShown.Visible)
        Assert.False(frm.Visible)
        Assert.Equal("5", frmResultShown.lblMark.Text)
        Assert.Equal(objGlobalKeys.GetKey(17).Replace("####", vbNewLine), frmResultShown.lblResultDesc.Text)
        Assert.Single(Directory.GetFiles(strReports, "ErrorReport-C100 - *.xml"))
        Assert.NotEmpty(Directory.GetFiles(Path.Combine(Application.StartupPath, "LocalData", "Demo", "Local Marks"), "LocalMark-C100 - *.xml"))
    End Sub

    <Fact>
    Public Sub TimeRunningOutEndsTheExam()
        ExecuteOnDatabase("UPDATE Exam_Exams_Info SET exam_time_duration = 1 WHERE exam_id = 13")
        Dim frm As frmITExam = StartITExam()
        ' Each tick counts as one exam second; a fast timer runs the minute out.
        frm.timExamTimer.Interval = 1
        Dim answered = AnswerMessageBoxes(DialogResult.OK, DialogResult.No)
        Assert.True(PumpUntil(Function() Not frm.timExamTimer.Enabled))
        StopWaiting()
        ' The time-out message only: no finish question over the result.
        Assert.Equal(1, answered())
        Assert.True(Forms.frmResult.Visible)
        Assert.Equal("0", Forms.frmResult.lblMark.Text)
    End Sub

End Class
