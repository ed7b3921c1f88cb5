' Opens the exam's Excel files for a practical part, then grades the candidate's edits by reading
' cells, sheets and file names back from the running Excel instance. StartPart launches a visible
' Excel, reads this part's file rows from the database, opens the marketing workbook and stores
' both workbook paths. CorrectPart then calls CheckOpen to rebind the workbook and worksheet
' fields from the workbooks now open, and runs five checks. Each check adds sub-question marks to
' the part mark or reports sub-questions 139 to 144 as wrong. StartPart must run first, because
' CheckOpen matches workbooks against the paths it stores.
Imports Microsoft.Office.Interop

Public Class Part_22
    Inherits PartsBase

    ''' <summary>
    ''' Set when Excel rejected a call during CheckOpen, so CorrectPart gives the open check a
    ''' second try instead of failing every sub-question at once.
    ''' </summary>
    Private bolErr As Boolean = False

	Public Sub New()
		MyBase.New()

	End Sub

	Public Overrides Sub StartPart(intPartID As Integer)


        ' A new Excel process starts on each call and stays visible, so the candidate works in it
        ' directly; grading later reads from this same instance.
        objExcelApplication = New Excel.ApplicationClass
        objExcelApplication.Visible = True


        'Get file path from Database not general and these are in Que_Files table

        'So we use adapter from Que_Files table to get the file path
        Dim taQuestions As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtQuestions As DataTable = taQuestions.GetDataByPartID(intPartID)

        For Each dRowQuestion As DataRow In dtQuestions.Rows

            ' Rows are picked by a substring of their path, so the folder may vary; a row that
            ' matches neither file name is ignored.
            If CStr(dRowQuestion("file_path")).Contains("Marketing Application.xlsx") Then

                strDBPath2 = CStr(dRowQuestion("file_path"))
                objWorkbookOne = objExcelApplication.Workbooks.Open(CStr(dRowQuestion("file_path")))
                objWorkbookOneSheetOne = objWorkbookOne.Worksheets("marketing application")
                objWorkbookOne.Activate()
                objWorkbookOneSheetOne.Activate()


            ElseIf CStr(dRowQuestion("file_path")).Contains("Personnel.xlsx") Then

                ' The personnel workbook is only recorded here, not opened; the candidate opens
                ' it, and CheckOpen finds it by this path.
                strDBPath = CStr(dRowQuestion("file_path"))


            End If

       Next


		objExcelApplication.ActiveWindow.Activate()


	End Sub

	Public Overrides Sub CorrectPart(intPartID As Integer)
		MyBase.CorrectPart(intPartID)

		' The part mark is rebuilt from zero on each correction, so grading twice does not double
		' the marks.
		objGlobalCandidate.Can_Part_Mark = 0

        If CheckOpen() Then
            Question1()
            Question2()
            Question3()
            Question4()
            Question5()
        Else
            ' After a rejected call the open check runs once more; if it fails again, no
            ' sub-question is reported here.
            If bolErr Then
                If CheckOpen() Then
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
            Else

                Dim ii As Integer
                ' These are the six sub-question IDs graded by Question1 to Question5, so all of
                ' them are marked wrong when no workbook is open.
                For ii = 139 To 144
                    ReportQuestion(ii, False)
                Next ii

            End If
        End If

		'We First Set Part Mark value into Candidate Mark value
		objGlobalCandidate.Can_Mark = objGlobalCandidate.Can_Mark + (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)


	End Sub

    ''' <summary>
    ''' Returns True whenever at least one workbook is open, even if neither exam file is among
    ''' them. In that case the sheet fields stay Nothing, and each question reports itself wrong.
    ''' </summary>
    Private Function CheckOpen() As Boolean

        objWorkbookTowSheetOne = Nothing
        objWorkbookTowSheetTow = Nothing
        objWorkbookTowSheetThree = Nothing
        objWorkbookOneSheetOne = Nothing

        Try
            If (objExcelApplication.Workbooks.Count > 0) Then
                Dim nCurrent As Integer
                For nCurrent = 1 To objExcelApplication.Workbooks.Count
                    ' Full names are compared in lower case, so a path that differs only in case
                    ' still matches. Each of the three sheets is bound only if a sheet of that
                    ' name exists.
                    If objExcelApplication.Workbooks.Item(nCurrent).FullName.ToLower = LCase(strDBPath) Then

                        objWorkbookTow = objExcelApplication.Workbooks.Item(nCurrent)
                        Dim aWorkBookSheets As List(Of String) = GetWorkBookSheets(objWorkbookTow)

                        If aWorkBookSheets.Contains("job nature") Then objWorkbookTowSheetOne = objWorkbookTow.Worksheets("job nature")
                        If aWorkBookSheets.Contains("marketing") Then objWorkbookTowSheetTow = objWorkbookTow.Worksheets("marketing")
                        If aWorkBookSheets.Contains("year") Then objWorkbookTowSheetThree = objWorkbookTow.Worksheets("year")

                    ElseIf objExcelApplication.Workbooks.Item(nCurrent).FullName.ToLower = LCase(strDBPath2) Or objExcelApplication.Workbooks.Item(nCurrent).FullName.ToLower = "c:\valtezo\marketing models.xlsx" Then

                        ' The marketing workbook is accepted under its original path or under the
                        ' saved-as path that Question5 checks, so its sheet is still found after
                        ' the candidate saves a copy.
                        objWorkbookOne = objExcelApplication.Workbooks.Item(nCurrent)

                        Dim aWorkBookSheets As List(Of String) = GetWorkBookSheets(objWorkbookOne)

                        If aWorkBookSheets.Contains("marketing application") Then objWorkbookOneSheetOne = objWorkbookOne.Worksheets("marketing application")

                    End If
                Next

                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' For this COM error code, a message is shown with the part number put in place of the
            ' @@@ placeholder, the exception is logged, and the workbooks count as not open.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            ElseIf ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                ' For this code the flag is set and the check runs again. Its result is not used,
                ' so this branch returns False and CorrectPart's retry branch takes over.
                bolErr = True 'Error
                CheckOpen() 'For more attempt
            Else
                ' Any other exception goes up to CorrectPart.
                Throw ex
            End If
        End Try

    End Function

    Private Sub Question1()

		'A1 with (value) recruit title

        Try
            If objWorkbookTowSheetOne Is Nothing Then
                ReportQuestion(139, False)
                Exit Sub
            End If

            ' After trimming, the title in A1 must match exactly, including case.
            If Trim(CStr(objWorkbookTowSheetOne.Range("A1").Value)) = "Abu Obvedor recruit" Then
                ' A correct answer adds the mark from GetSubQuestionMark and a wrong one is only
                ' reported, so the part mark sums the correct sub-questions.
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(139))
            Else
                ReportQuestion(139, False)
            End If

        Catch ex As Exception
            ReportQuestion(139, False)
        End Try


    End Sub

    Private Sub Question2()

		'A7 without (value) manager and with officer
        Try

            If objWorkbookTowSheetOne Is Nothing Then
                ReportQuestion(140, False)
                Exit Sub
            End If

            ' The manager test comes first, so text holding both words fails: "Sales Officer"
            ' passes but "Officer Manager" does not. Both tests ignore case. An empty A7 throws on
            ' ToString, and the catch reports it wrong.
            If InStr(objWorkbookTowSheetOne.Range("A7").Value.ToString.ToLower, "manager") > 0 Then
                ReportQuestion(140, False)
                Exit Sub
            ElseIf InStr(CStr(objWorkbookTowSheetOne.Range("A7").Value).ToLower, "officer") > 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(140))
            Else
                ReportQuestion(140, False)
            End If

        Catch ex As Exception
            ReportQuestion(140, False)
        End Try


    End Sub

    Private Sub Question3()

		'C8 = 10+2*20

        Try

            If objWorkbookTowSheetOne Is Nothing Then
                ReportQuestion(141, False)
                Exit Sub
            End If

            ' C8 must evaluate to 50, which is 10+2*20 = 10+40, so any formula or typed value
            ' giving 50 passes.
            If objWorkbookTowSheetOne.Range("C8").Value = 50 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(141))
            Else
                ReportQuestion(141, False)
            End If
        Catch ex As Exception
            ReportQuestion(141, False)
        End Try

    End Sub

    Private Sub Question4()

		'A2 Marketing Manager ; B2 W 
		'A5 Financial Manager ; B5 R 
		' Change Name with column A 30 [no Image]

        Try
            If objWorkbookTowSheetTow Is Nothing Then
                ReportQuestion(142, False)
                ReportQuestion(143, False)
                Exit Sub
            End If

            ' All four cells must match together for sub-question 142; the column width for 143 is
            ' marked separately.
            If Trim(CStr(objWorkbookTowSheetTow.Range("A2").Value)) = "Marketing Manager" And Trim(CStr(objWorkbookTowSheetTow.Range("B2").Value)) = "W" And Trim(CStr(objWorkbookTowSheetTow.Range("A5").Value)) = "Financial Manager" And Trim(CStr(objWorkbookTowSheetTow.Range("B5").Value)) = "R" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(142))
            Else
                ReportQuestion(142, False)
            End If

            ' The width must be exactly 30, and any other width fails.
            If objWorkbookTowSheetTow.Columns.Range("A:A").ColumnWidth = 30 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(143))
            Else
                ReportQuestion(143, False)
            End If

        Catch ex As Exception
            ' An exception in either check reports both sub-questions as wrong.
            ReportQuestion(142, False)
            ReportQuestion(143, False)
        End Try


    End Sub

    Private Sub Question5()

        Try

            ' Passes only when the marketing workbook bound by CheckOpen has the new file name and
            ' that file exists on disk at the fixed path, so the candidate must have saved it
            ' under that name.
            If objWorkbookOne.Name.ToLower() = "marketing models.xlsx" And FileExists("c:\Valtezo\marketing models.xlsx") Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(144))
            Else
                ReportQuestion(144, False)
            End If
        Catch ex As Exception
            ReportQuestion(144, False)
        End Try

    End Sub

End Class
