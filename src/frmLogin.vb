Imports System.IO
Imports Microsoft.Win32
Imports System.Data.SqlServerCe
Imports Tag.ComponentsFactory.UX.ToolKit.Framework.Common
Imports JalriRix.GlobalDeclarations
Imports JalriRix.GlobalConnection
Public Class frmLogin
    ''' <summary>
    ''' Holds the language that the next SetLanguage call will apply, and SetLanguage flips it after
    ''' applying, so the language on screen is the opposite of this value. It starts as Arabic, and
    ''' ValidateLogin reads it inverted for the demo candidate and for error texts.
    ''' </summary>
    Public objLanguage As TORVATECLanguage = TORVATECLanguage.Arabic
    ''' <summary>
    ''' Setting TransparencyKey to the back colour makes every pixel of that colour see-through, so
    ''' the visible shape of the form follows its background image.
    ''' </summary>
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '==========================================
        'Set Transparency key
        '==========================================
        Me.TransparencyKey = Me.BackColor

        lblCopyrights.Text = objGlobalKeys.GetKey("key_copyrights").Replace("####", vbNewLine).Replace("[version]", My.Application.Info.Version.ToString)
        ' Lets the label repaint before the Center object is built under a wait cursor.
        Application.DoEvents()
        '==========================================
        'Get Center Setting
        '==========================================
        Me.Cursor = Cursors.WaitCursor
        ' objGlobalCenter must exist before the Shown handler runs, because that handler reads
        ' CEN_IP; Load always runs before Shown.
        objGlobalCenter = New Center
        Me.Cursor = Cursors.Default
        lblCenterName.Text = objGlobalCenter.CEN_Name
    End Sub

    Private Sub frmLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' With no centre IP configured, the login screen is dimmed by a shadow overlay and the
        ' network settings dialog opens modally before anyone can log in.
        If objGlobalCenter.CEN_IP.Trim = "" Then
            Dim pic As New PictureBox
            pic.Image = My.Resources.Login_Shadow
            pic.Dock = DockStyle.Fill
            pic.BackColor = Color.Transparent
            Me.Controls.Add(pic)
            pic.BringToFront()
            frmNetworkSetting.ShowDialog()
            ' The default form instance is disposed so that the next use of frmNetworkSetting gets
            ' a fresh instance.
            frmNetworkSetting.Dispose()
            Me.Controls.Remove(pic)
        End If
    End Sub
    ''' <summary>
    ''' Lets the borderless form be dragged by this label, by making Windows treat the press as a
    ''' press on a caption bar.
    ''' </summary>
    Private Sub lblDragMe_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDragMe.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' The label must give up the mouse capture first; otherwise the system move loop
            ' started by the caption message never receives the mouse.
            lblDragMe.Capture = False
            Const WM_NCLBUTTONDOWN As Integer = &HA1
            Const HTCAPTION As Integer = 2
            Dim msg As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, _
                New IntPtr(HTCAPTION), IntPtr.Zero)
            ' Sending WM_NCLBUTTONDOWN with HTCAPTION to the default window procedure starts the
            ' standard window-move drag.
            Me.DefWndProc(msg)
        End If
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        ' The button stays disabled during the attempt to block repeated clicks; each branch of
        ' ValidateLogin that returns False re-enables it, and the success path re-enables it after
        ' this form is hidden.
        btnLogin.Enabled = False
        ErrorProvider1.Clear()

        Dim bln_IsValid As Boolean = ValidateLogin()

        If bln_IsValid = True Then

            'SET CANDIDATE LANGUAGE
            SetCandidateLanguage()

            'Clear Tested Parts
            Dim adpt As New dsDataQueriesTableAdapters.Exam_HistoryTableAdapter
            ' Calls ClearTestedParts with -1 before the exam list opens; StartTestedParts calls
            ' the same method with 0.
            adpt.ClearTestedParts(-1)

            frmExamsList.Show()
            ' The login form is only hidden, not closed, so it stays alive behind the exam list.
            Me.Hide()

            btnLogin.Enabled = True
        End If
    End Sub

#Region "Validate Login"
    ''' <summary>
    ''' The checks run in a fixed order: empty code, empty password, maintenance credentials,
    ''' test-mode credentials, demo password, then the existing candidate. The result is True only
    ''' for the demo path or when objGlobalCandidate is already set and has a CAN_Code. Outside the
    ''' demo branch, this method never assigns objGlobalCandidate.
    ''' </summary>
    Private Function ValidateLogin() As Boolean
        Dim pic As PictureBox
        '----------------------------------------------------------
        'Check Empty fields 
        '----------------------------------------------------------
        If txtCanCode.Text.Trim = "" Then
            ErrorProvider1.SetIconPadding(txtCanCode, 5)
            ErrorProvider1.SetError(txtCanCode, "Fill your code please")
            txtCanCode.Focus()
            btnLogin.Enabled = True
            Return False
        End If

        ' The password is checked only after the code passes, and the code text is selected so it
        ' can be retyped.
        If txtCanPassword.Text.Trim = "" Then
            ErrorProvider1.SetIconPadding(txtCanPassword, 5)
            ErrorProvider1.SetError(txtCanPassword, "Fill your password please")
            txtCanPassword.Focus()
            txtCanCode.SelectAll()
            btnLogin.Enabled = True
            Return False
        End If

        '-------------------------------------------------
        'Administration
        '-------------------------------------------------

        If txtCanCode.Text = "Username" And txtCanPassword.Text = "P@ssword" Then
            ' A fixed maintenance pair opens network settings under the shadow overlay, then
            ' clears both boxes and returns False so that no exam starts.
            pic = New PictureBox
            pic.Image = My.Resources.Login_Shadow
            pic.Dock = DockStyle.Fill
            pic.BackColor = Color.Transparent
            Me.Controls.Add(pic)
            pic.BringToFront()
            frmNetworkSetting.ShowDialog()
            frmNetworkSetting.Dispose()
            Me.Controls.Remove(pic)
            txtCanPassword.Text = ""
            txtCanCode.Text = ""
            btnLogin.Enabled = True
            Return False
        End If

        '-------------------------------------------------
        '   Testing Process
        '-------------------------------------------------
        If txtCanCode.Text = "sysadtest" And txtCanPassword.Text = "TestP@ssword" Then
            ' A fixed test-mode pair lets an operator pick exam parts. OK starts them through
            ' StartTestedParts, and Cancel shows the login form again. The method returns False
            ' either way, so btnLogin_Click does nothing more.
            Me.Hide()
            'Show Parts Selection Form
            If frmTestParts.ShowDialog = Windows.Forms.DialogResult.OK Then
                'start test
                StartTestedParts(frmTestParts.arrTestedParts)
            Else
                Me.Show()
            End If
            frmTestParts.Dispose()
            txtCanPassword.Text = ""
            txtCanCode.Text = ""
            btnLogin.Enabled = True
            Return False
        End If
        '----------------------------------------------------------
        'Demo Check 
        '----------------------------------------------------------
        If txtCanPassword.Text.ToLower = "Demo".ToLower Then
            ' The demo password is matched case-insensitively, so "DEMO" and "demo" both pass. The
            ' candidate gets the opposite of objLanguage, which is the language currently on
            ' screen, at Foundation level.
            btnLogin.Enabled = True

            If objLanguage = TORVATECLanguage.Arabic Then
                objGlobalCandidate = New Candidate(txtCanCode.Text.Trim, "Demo", Language.English, Level.Foundation)
            Else
                objGlobalCandidate = New Candidate(txtCanCode.Text.Trim, "Demo", Language.Arabic, Level.Foundation)
            End If


            Return True
        End If

        '----------------------------------------------------------
        'SapID Check 
        '----------------------------------------------------------
        If objGlobalCandidate Is Nothing Then
            ' IIf is an ordinary function, so both GetKey calls run; only the text in the
            ' on-screen language, the opposite of objLanguage, is shown.
            lblErrors.Text = IIf(objLanguage = TORVATECLanguage.Arabic, objGlobalKeys.GetKey(6, TORVATECLanguage.English), objGlobalKeys.GetKey(6, TORVATECLanguage.Arabic))
            lblErrors.Visible = True
            btnLogin.Enabled = True
            txtCanPassword.Text = ""
            txtCanCode.Focus()
            txtCanCode.SelectAll()
            Return False
        End If


        '----------------------------------------------------------
        'Check Password
        '----------------------------------------------------------
        If objGlobalCandidate.CAN_Code Is Nothing Then
            ' A candidate object without a code gets the same message as a missing candidate: the
            ' password is cleared and the code is reselected.
            lblErrors.Text = IIf(objLanguage = TORVATECLanguage.Arabic, objGlobalKeys.GetKey(6, TORVATECLanguage.English), objGlobalKeys.GetKey(6, TORVATECLanguage.Arabic))
            lblErrors.Visible = True
            btnLogin.Enabled = True
            txtCanPassword.Text = ""
            txtCanCode.Focus()
            txtCanCode.SelectAll()
            Return False
        End If

        Return True

    End Function
#End Region

    ''' <summary>
    ''' arrTestedParts holds the exam ID at index 0, the language at index 1 and the exam name at
    ''' index 2, followed by the selected parts. The list is changed in place, so the caller's
    ''' ArrayList loses its first three entries.
    ''' </summary>
    Private Sub StartTestedParts(ByVal arrTestedParts As ArrayList)
        'set CCT ID
        strGlobalCCTID = "1000001"
        objGlobalExam = New Exam()
        objGlobalExam.EXAM_ARABIC_NAME = arrTestedParts(2)
        objGlobalExam.EXAM_ENGLISH_NAME = arrTestedParts(2)
        objGlobalExam.EXAM_ID = arrTestedParts(0)
        ' Everything after the three header entries is a part; for example, a list of 6 items
        ' gives EXAM_PARTS_NO = 3.
        objGlobalExam.EXAM_PARTS_NO = arrTestedParts.Count - 3
        ' Test runs use a fixed pass mark of 80 and a duration of 45, and that duration is also
        ' written into each history row.
        objGlobalExam.EXAM_PASS_MARK = 80
        objGlobalExam.EXAM_TIME_DURATION = 45
        objGlobalExam.IS_TESTED_EXAM = True

        'insert Exam Record in DB
        Dim adptExamHistory As New dsDataQueriesTableAdapters.Exam_HistoryTableAdapter

        'Candidate
        objGlobalCandidate = New Candidate()
        objGlobalCandidate.CAN_Code = "QA000"
        objGlobalCandidate.CAN_ID = 0
        objGlobalCandidate.CAN_Key = objGlobalTextCompr.GenerateKey()
        objGlobalCandidate.CAN_Language = arrTestedParts(1)
        objGlobalCandidate.CAN_Level = Level.Foundation
        objGlobalCandidate.Can_Mark = 0
        objGlobalCandidate.CAN_Name = "Tested Candidate"
        objGlobalCandidate.CAN_Password = "000"

        ' Old tested-part rows are cleared with 0, the same value as CAN_ID above, before new rows
        ' are inserted.
        adptExamHistory.ClearTestedParts(0)

        For i As Integer = 3 To (arrTestedParts.Count - 1)

            ' Inserts one Exam_History row per selected part, each stamped with the current time.
            adptExamHistory.Insert(objGlobalCandidate.CAN_ID, Now(), 0, objGlobalExam.EXAM_TIME_DURATION, objGlobalExam.EXAM_ID, arrTestedParts(i), False)

        Next

        ' Remove first 3 Elements
        arrTestedParts.RemoveAt(0)
        ' Each RemoveAt(0) shifts the rest of the list left, so three calls strip the exam ID,
        ' language and name and leave only the parts for the file check.
        arrTestedParts.RemoveAt(0)
        arrTestedParts.RemoveAt(0)

        '-----------------------------------------------------------
        'CHECK IF ALL EXAM FILES EXIST BEFORE STARTING TEST
        '-----------------------------------------------------------

        If Not GlobalCheckExamFiles(arrTestedParts) Then
            ' If any exam file is missing, a warning appears and End stops the whole process at
            ' once.
            TorvatecMessage.Show(objGlobalKeys.GetKey("8"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        ' The candidate's language becomes objLanguage before the languages are set.
        objLanguage = objGlobalCandidate.CAN_Language
        'SET LANGUAGES
        SetCandidateLanguage()

        Me.Hide()

        'set Current Exam object & part
        GlobalSetCurrentExam()

        'show Question form
        frmQuestion.Show()


    End Sub

#Region "Set Candidate Language"

    ''' <summary>
    ''' Reads Word's registered path from App Paths, but only when the WORDPAD.EXE App Paths key
    ''' exists, then takes the major file version of that path. Any value other than 14 shows
    ''' message 47 and ends the process. If a step throws, the fallback returns "14" when the
    ''' Word.Document.12 class is registered and otherwise shows the exception text. The result is
    ''' also stored in objGlobalCurrentOfficeVersion.
    ''' </summary>
    Private Function GetOfficeVersion() As String
        '-------------------------------------------------------
        'Get Office Path
        '-------------------------------------------------------
        Dim officePath As String = ""
        Dim strOfficeVersion As String = ""
        Try
            With My.Computer.Registry.LocalMachine
                If Not .OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\WORDPAD.EXE") Is Nothing Then
                    officePath = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\Winword.exe").GetValue(String.Empty, Nothing)

                    'Get version
                    strOfficeVersion = FileVersionInfo.GetVersionInfo(officePath).FileMajorPart

                    If strOfficeVersion <> 14 Then
                        TorvatecMessage.Show(objGlobalKeys.GetKey(47), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End
                    End If

                End If

            End With
        Catch ex As Exception

            With My.Computer.Registry
                If Not .ClassesRoot.OpenSubKey("Word.Document.12") Is Nothing Then
                    strOfficeVersion = 14
                Else
                    MsgBox(ex.Message)
                End If
            End With
        Finally
            My.Computer.Registry.LocalMachine.Close()
        End Try

        ' When the WORDPAD key is absent, both the stored and the returned value stay empty.
        objGlobalCurrentOfficeVersion = strOfficeVersion
        Return strOfficeVersion
    End Function
    Private Sub SetLanguage()
        ' Lays out the form for objLanguage (Arabic is right-to-left, English is left-to-right,
        ' with matching positions, fonts and background) and then flips objLanguage so the next
        ' click switches back.
        If objLanguage = TORVATECLanguage.Arabic Then

            Me.BackgroundImage = My.Resources.Login_Page_Arabic
            txtCanCode.Location = New Point(85, 161)
            txtCanPassword.Location = New Point(85, 186)
            btnLogin.Text = objGlobalKeys.GetKey("key_login", TORVATECLanguage.Arabic)
            btnLogin.Location = New Point(85, 205)
            txtCanCode.RightToLeft = Windows.Forms.RightToLeft.Yes
            txtCanPassword.RightToLeft = Windows.Forms.RightToLeft.Yes
            lblErrors.RightToLeft = Windows.Forms.RightToLeft.Yes
            lblErrors.Location = New Point(15, 226)
            lblCopyrights.Text = objGlobalKeys.GetKey("key_copyrights", TORVATECLanguage.Arabic).Replace("####", vbNewLine).Replace("[version]", My.Application.Info.Version.ToString)
            lblCopyrights.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
            lblCopyrights.RightToLeft = Windows.Forms.RightToLeft.Yes

            ' The toggle button always shows the name of the other language.
            btnLanguage.Text = objGlobalKeys.GetKey("key_lang", TORVATECLanguage.English)
            ErrorProvider1.RightToLeft = True
            objLanguage = TORVATECLanguage.English
        Else
            Me.BackgroundImage = My.Resources.Login_Page_English
            txtCanCode.Location = New Point(190, 161)
            txtCanPassword.Location = New Point(190, 186)
            btnLogin.Text = objGlobalKeys.GetKey("key_login", TORVATECLanguage.English)
            btnLogin.Location = New Point(325, 205)
            txtCanCode.RightToLeft = Windows.Forms.RightToLeft.No
            txtCanPassword.RightToLeft = Windows.Forms.RightToLeft.No
            lblErrors.RightToLeft = Windows.Forms.RightToLeft.No
            lblErrors.Location = New Point(28, 226)
            lblCopyrights.Text = objGlobalKeys.GetKey("key_copyrights", TORVATECLanguage.English).Replace("####", vbNewLine).Replace("[version]", My.Application.Info.Version.ToString)
            lblCopyrights.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular)
            lblCopyrights.RightToLeft = Windows.Forms.RightToLeft.No
            btnLanguage.Text = objGlobalKeys.GetKey("key_lang", TORVATECLanguage.Arabic)
            ErrorProvider1.RightToLeft = False
            objLanguage = TORVATECLanguage.Arabic
        End If

        objGlobalKeys = New AGCAkeys()
        ' Any error from the previous language is hidden rather than left in the wrong language.
        lblErrors.Visible = False
        btnLogin.BringToFront()

    End Sub

    ''' <summary>
    ''' Applies the candidate's language to the application culture, the Office UI and help language
    ''' (LCID 1025 for Arabic, 1033 for English) and the Control Panel sLanguage value.
    ''' objGlobalCandidate must be set before this is called.
    ''' </summary>
    Private Sub SetCandidateLanguage()
        'Set Folders language depending on Candidate language
        Dim regUser As RegistryKey = Nothing
        Dim regUserCPLI As RegistryKey = Nothing
        Try

            ' The Office key path is built from the version number; for example, "14" gives
            ' Software\Microsoft\Office\14.0\Common\LanguageResources. Both keys are opened
            ' writable, and a missing key makes the SetValue calls below throw into the Catch.
            regUser = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Office\" + GetOfficeVersion() + ".0\Common\LanguageResources", True)
            regUserCPLI = Registry.CurrentUser.OpenSubKey("Control Panel\International", True)

            'Arabic
            If objGlobalCandidate.CAN_Language = Language.Arabic Then
                My.Application.ChangeCulture("ar-jo")
                My.Application.ChangeUICulture("ar-jo")

                regUser.SetValue("UILanguage", 1025)
                regUser.SetValue("HelpLanguage", 1025)
                regUserCPLI.SetValue("sLanguage", "ARJ")

            Else
                My.Application.ChangeCulture("en-us")
                My.Application.ChangeUICulture("en-us")

                regUser.SetValue("UILanguage", 1033)
                regUser.SetValue("HelpLanguage", 1033)
                regUserCPLI.SetValue("sLanguage", "ENU")
            End If

            ' Texts are rebuilt after the culture change, so later GetKey calls follow the
            ' candidate's language.
            objGlobalKeys = New AGCAkeys()

        Catch ex As Exception
            ' GetOfficeVersion runs again here and can itself end the process; the error text is
            ' shown only when the version is not 14.
            If GetOfficeVersion() <> 14 Then
                MsgBox(ex.Message)
            End If
        Finally
            ' Both registry handles are closed even when a write fails.
            If Not regUser Is Nothing Then regUser.Close()
            If Not regUserCPLI Is Nothing Then regUserCPLI.Close()
        End Try
    End Sub
#End Region

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End
    End Sub

    Private Sub btnLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLanguage.Click
        ' The form is hidden by opacity and paused for 50 ms so the relayout in SetLanguage is not
        ' seen half done.
        Me.Opacity = 0
        System.Threading.Thread.Sleep(50)
        SetLanguage()
        Me.Opacity = 100
        txtCanCode.Focus()
    End Sub
End Class
