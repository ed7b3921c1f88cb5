' Runs the candidate's side of a 20-question exam form: it builds the numbered question buttons,
' loads the questions and starts a countdown on load, then moves between questions when buttons
' are clicked. The current question number, kept one-based, is shared by the button handler and
' the Next button. Each button's AccessibleDescription holds a state code that decides whether the
' flag icon shows. Closing the window, pressing Finish and the countdown reaching zero all lead to
' FinishExam.
Imports ComponentFactory

Partial Public Class frmITExam
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Variables "

    ''' <summary>
    ''' Blink phase for the time label: True while the label is hidden, flipped on each
    ''' warning-timer tick.
    ''' </summary>
    Private bolWarning As Boolean = False
    Private tblAnswers As DataTable = Nothing
    ''' <summary>
    ''' One-based, from 1 to 20, matching the button Tags; ShowCurrentQuestion is given this value
    ''' minus one.
    ''' </summary>
    Private intCurrentQuestionNumber As Integer = 1

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Form Events"

    ''' <summary>
    ''' Every close request is cancelled and turned into the same confirmation as the Finish button,
    ''' so this handler never lets the form close by itself.
    ''' </summary>
    Private Sub frmITExam_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        btnFinishExam_Click(sender, e)
    End Sub

    Private Sub frmITExam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreateQuestionsButtons()
        Me.Text = objGlobalExam.EXAM_ENGLISH_NAME

        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            Populate()
        End If

        lblCanName.Text = objGlobalCandidate.CAN_Name
        lblCopyrights.Text = objGlobalKeys.GetKey("key_copyrights", AGCALanguage.[Nothing]).Replace("####", vbNewLine).Replace("[version]", My.Application.Info.Version.ToString)
        ' Builds a time of day of midnight plus the exam minutes, so the duration must fit in the
        ' minutes field. For 30 minutes this gives 00:30:00, and datInitial starts at 00:00:00.
        DatDuration = CDate("#12:" & objGlobalExam.EXAM_TIME_DURATION & ":00 AM#")
        datInitial = CDate("#12:00:00 AM#")
        timExamTimer.Enabled = True
        picFlag.Image = Nothing
        ' The questions table is loaded before the first question is shown at zero-based index 0,
        ' which is question 1, the button checked by CreateQuestionsButtons.
        tblQuestions = GetITQuestion()
        SetSizeOfMe()
        ShowCurrentQuestion(0)
    End Sub

    Private Sub timExamTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timExamTimer.Tick
        datInitial = datInitial.AddSeconds(1)
        ' The time left is the duration minus the seconds elapsed. With 30 minutes, the first tick
        ' gives 00:29:59 and the label reads "29:59".
        Dim span As TimeSpan = DatDuration.Subtract(datInitial)

        lblTime.Text = span.Minutes.ToString() & ":" & span.Seconds.ToString()

        If span.Hours = 0 And span.Minutes = 0 And span.Seconds = 0 Then
            ' The timer is disabled before the modal message so later ticks cannot reach zero
            ' again and call FinishExam a second time.
            timExamTimer.Enabled = False
            AgcaMessage.Show(objGlobalKeys.GetKey(4, AGCALanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterParent, False)
            FinishExam()
        End If

        ' With one minute or less remaining, the label turns red and starts blinking; the warning
        ' timer is only enabled once.
        If span.Minutes <= 1 Then
            lblTime.ForeColor = Color.Red
            If Not tmrWarning.Enabled Then tmrWarning.Enabled = True
        End If
    End Sub

    Private Sub tmrWarning_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrWarning.Tick
        If Not bolWarning Then
            lblTime.Visible = False
            bolWarning = True
        Else
            lblTime.Visible = True
            bolWarning = False
        End If

    End Sub

    Private Sub btnFinishExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinishExam.Click
        Dim strMessage As String = ""
        ' lblUnanswered holds a count, and any value other than "0" adds the unanswered-questions
        ' warning before the confirm text.
        If lblUnanswered.Text.Trim <> "0" Then
            strMessage = objGlobalKeys.GetKey("key_unanswered_it_questions", AGCALanguage.[Nothing]) & vbNewLine & objGlobalKeys.GetKey(3, AGCALanguage.[Nothing])
        Else
            strMessage = objGlobalKeys.GetKey(3, AGCALanguage.[Nothing])
        End If

        If AgcaMessage.Show(strMessage, MessageBoxButtons.YesNo, MessageBoxIcon.Question, FormStartPosition.CenterParent, False) = Windows.Forms.DialogResult.Yes Then
            FinishExam()
        End If
    End Sub

    ''' <summary>
    ''' Clicking an answer's text label selects its radio button: A to radQ1 through D to radQ4.
    ''' </summary>
    Private Sub lblAtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAtext.Click
        radQ1.Checked = True
    End Sub

    Private Sub lblBtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBtext.Click
        radQ2.Checked = True
    End Sub

    Private Sub lblCtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCtext.Click
        radQ3.Checked = True
    End Sub

    Private Sub lblDtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDtext.Click
        radQ4.Checked = True
    End Sub

    Private Sub CreateQuestionsButtons()
        For iteration As Integer = 1 To 20
            Dim button As New Krypton.Toolkit.KryptonCheckButton
            button.Palette = PaletteUnaswerd
            button.Name = "btnQ" & iteration
            button.Dock = DockStyle.Fill
            button.Tag = iteration
            button.Text = iteration
            ' State code read when the button is clicked; 2 or 3 shows the flag icon and the
            ' "remove flag" caption.
            button.AccessibleDescription = 0
            AddHandler button.Click, AddressOf KryptonCheckButton1_Click

            TableLayoutButtons.Controls.Add(button)
        Next
        ' Checks question 1's button to match the starting question number.
        CType(TableLayoutButtons.Controls(0), Krypton.Toolkit.KryptonCheckButton).Checked = True
    End Sub

    Private Sub KryptonCheckButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not sender Is Nothing Then
            lblErrors.Text = "" : lblErrors.Visible = False
            ' The cast assumes every control in the layout is a KryptonCheckButton; any other
            ' control would throw here.
            For Each button As Krypton.Toolkit.KryptonCheckButton In TableLayoutButtons.Controls
                button.Checked = False
            Next
            sender.checked = True
            ' The Tag holds the question number, so button 5 shows zero-based question 4.
            intCurrentQuestionNumber = sender.tag
            ShowCurrentQuestion(intCurrentQuestionNumber - 1)

            If CType(sender, Krypton.Toolkit.KryptonCheckButton).AccessibleDescription = 2 Or CType(sender, Krypton.Toolkit.KryptonCheckButton).AccessibleDescription = 3 Then
                picFlag.Image = My.Resources.Resources.Set_Flag_Icon
                btnFlag.Text = objGlobalKeys.GetKey("key_remove_flag", AGCALanguage.[Nothing])
                ' Only English layouts change the flag caption's alignment: Near when flagged,
                ' Center otherwise.
                If objGlobalCandidate.CAN_Language = Language.English Then
                    btnFlag.StateNormal.Content.ShortText.TextH = Krypton.Toolkit.PaletteRelativeAlign.Near
                    btnFlag.StatePressed.Content.ShortText.TextH = Krypton.Toolkit.PaletteRelativeAlign.Near
                    btnFlag.StateTracking.Content.ShortText.TextH = Krypton.Toolkit.PaletteRelativeAlign.Near
                End If
            Else
                picFlag.Image = Nothing
                btnFlag.Text = objGlobalKeys.GetKey("key_set_flag", AGCALanguage.[Nothing])
                If objGlobalCandidate.CAN_Language = Language.English Then
                    btnFlag.StateNormal.Content.ShortText.TextH = Krypton.Toolkit.PaletteRelativeAlign.Center
                    btnFlag.StatePressed.Content.ShortText.TextH = Krypton.Toolkit.PaletteRelativeAlign.Center
                    btnFlag.StateTracking.Content.ShortText.TextH = Krypton.Toolkit.PaletteRelativeAlign.Center
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Finds a button by its name, "btnQ1" to "btnQ20", and returns Nothing when no name matches.
    ''' </summary>
    Private Function GetCurrentQuestionButton(ByVal intTempCurrentQuestion As Integer) As Krypton.Toolkit.KryptonCheckButton
        Dim k As Krypton.Toolkit.KryptonCheckButton = Nothing
        For Each button As Krypton.Toolkit.KryptonCheckButton In TableLayoutButtons.Controls
            If button.Name = "btnQ" & CStr(intTempCurrentQuestion) Then
                k = button
                Exit For
            End If
        Next

        Return k
    End Function

    Private Sub btnNextQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextQuestion.Click
        ' On question 20 nothing happens. Otherwise the number is advanced and the shared click
        ' handler runs, which sets it again from the button's Tag and shows that question.
        If intCurrentQuestionNumber < 20 Then
            intCurrentQuestionNumber += 1
            Dim btnNext As Krypton.Toolkit.KryptonCheckButton = GetCurrentQuestionButton(intCurrentQuestionNumber)
            KryptonCheckButton1_Click(btnNext, e)
        End If
    End Sub

#End Region

End Class
