''' <summary>
''' Grades one exam part by reading cells from two Excel workbooks the candidate edits. StartPart
''' opens a visible Excel instance and opens the first workbook named in the part's question files.
''' It only remembers the path of the second workbook. CorrectPart then calls CheckOpen, which
''' searches that same instance's open workbooks and binds the sheet fields by exact sheet name.
''' Question1 to Question5 read those fields, so StartPart must run first and CheckOpen must run
''' before any question. Each question either adds its sub-question mark to Can_Part_Mark or reports
''' its question, 37 to 41, as failed.
''' </summary>
Public Class Part_7
    Inherits PartsBase

    ''' <summary>
    ''' Set by CheckOpen when Excel rejects a call, so that CorrectPart tries CheckOpen a second
    ''' time.
    ''' </summary>
    Private bolErr As Boolean = False

    Public Overrides Sub StartPart(ByVal intPartID As Integer)

        ' The instance is kept in a shared field so CheckOpen can search its Workbooks collection
        ' at grading time.
        objExcelApplication = New Microsoft.Office.Interop.Excel.ApplicationClass
        objExcelApplication.Visible = True

        Dim adpQuestionsFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim tblQuestionsFiles As DataTable = adpQuestionsFiles.GetDataByPartID(intPartID)

        For Each rwwQuestionsFile As DataRow In tblQuestionsFiles.Rows
            ' Rows are matched by a file name inside the stored path. The first match is opened
            ' and its sheet activated. The second is not opened here, and CheckOpen binds it only
            ' if it is open in this Excel instance at grading time.
            If CStr(rwwQuestionsFile("file_path")).Contains("طلب تسويقي.xlsx") Then
                strDBPath2 = CStr(rwwQuestionsFile("file_path"))

                objWorkbookOne = objExcelApplication.Workbooks.Open(CStr(rwwQuestionsFile("file_path")))


                objWorkbookOneSheetOne = objWorkbookOne.Worksheets("طلب تسويقي")

                objWorkbookOne.Activate()

                objWorkbookOneSheetOne.Activate()
            ElseIf CStr(rwwQuestionsFile("file_path")).Contains("شؤون الموظفين.xlsx") Then
                strDBPath = CStr(rwwQuestionsFile("file_path"))
            End If
        Next
        objExcelApplication.ActiveWindow.Activate()

    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)

        MyBase.CorrectPart(intPartID)

        ' Resetting before the questions add to it keeps a repeated correction from piling up
        ' marks.
        objGlobalCandidate.Can_Part_Mark = 0

        If CheckOpen() Then
            Question1()
            Question2()
            Question3()
            Question4()
            Question5()
        Else
            ' A second CheckOpen is tried only after a rejected call set bolErr. Otherwise all
            ' five questions are reported failed with no mark.
            If bolErr = True Then
                If CheckOpen() Then
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                Else
                    For intQuestion As Integer = 37 To 41
                        ReportQuestion(intQuestion, False)
                    Next
                End If
            Else
                For intQuestion As Integer = 37 To 41
                    ReportQuestion(intQuestion, False)
                Next
            End If
        End If

        ' Averages the part mark into the total: 10 points with 5 exam parts adds 2.
        objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO

    End Sub

    Private Function CheckOpen() As Boolean
        ' Clearing the sheet fields first means a missing sheet, or a workbook no longer open,
        ' leaves its field Nothing, and the questions treat that as failure.
        objWorkbookTowSheetOne = Nothing
        objWorkbookTowSheetTow = Nothing
        objWorkbookTowSheetThree = Nothing
        objWorkbookOneSheetOne = Nothing

        Try


            ' Returns True whenever any workbook is open, even if neither path matched; the
            ' questions then fail on their Nothing sheets.
            If objExcelApplication.Workbooks.Count > 0 Then
                For index As Integer = 1 To objExcelApplication.Workbooks.Count
                    ' Full paths are compared case-insensitively. A workbook at the fixed path
                    ' also binds as the first workbook, which Question5 relies on.
                    If objExcelApplication.Workbooks.Item(index).FullName.ToLower = LCase(strDBPath) Then
                        objWorkbookTow = objExcelApplication.Workbooks.Item(index)
                        ' Sheet names are checked in the list first, so a missing sheet leaves its
                        ' field Nothing instead of raising from Worksheets.
                        Dim lstSheets As List(Of String) = GetWorkBookSheets(objWorkbookTow)
                        If lstSheets.Contains("طبيعة العمل") Then objWorkbookTowSheetOne = objWorkbookTow.Worksheets("طبيعة العمل")
                        If lstSheets.Contains("التسويق") Then objWorkbookTowSheetTow = objWorkbookTow.Worksheets("التسويق")
                        If lstSheets.Contains("السنة") Then objWorkbookTowSheetThree = objWorkbookTow.Worksheets("السنة")
                    ElseIf objExcelApplication.Workbooks.Item(index).FullName.ToLower = LCase(strDBPath2) Or objExcelApplication.Workbooks.Item(index).FullName.ToLower = "c:\كامبردج\نماذج تسويقية.xlsx" Then
                        objWorkbookOne = objExcelApplication.Workbooks.Item(index)
                        Dim lstSheets As List(Of String) = GetWorkBookSheets(objWorkbookOne)
                        If lstSheets.Contains("طلب تسويقي") Then objWorkbookOneSheetOne = objWorkbookOne.Worksheets("طلب تسويقي")
                    End If
                Next

                Return True
            End If

            Return False
        Catch ex As Exception

            ' Errors are told apart by their HRESULT. Any other error is rethrown.
            If ex.HResult = &H800706BA Then

                ' Fills the part number into the message's placeholder, logs the exception and
                ' reports failure.
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False

            ElseIf ex.HResult = &H80010001 Then

                TorvatecMessage.Show(objGlobalKeys.GetKey(82), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' After the repeated check, this function reaches its end and returns False, so
                ' CorrectPart runs its own retry because bolErr is now set.
                bolErr = True
                CheckOpen()

            Else

                Throw ex

            End If

        End Try

    End Function

    Private Sub Question1()

        Try

            ' A sheet that CheckOpen did not bind fails at once, and any error while reading a
            ' cell is also reported as failure.
            If objWorkbookTowSheetOne Is Nothing Then
                ReportQuestion(37, False)
                Exit Sub
            End If

            ' Trim ignores surrounding spaces; otherwise the text must match exactly.
            If Trim(objWorkbookTowSheetOne.Range("A1").Value) = "مؤسسة المثال" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(37))
            Else
                ReportQuestion(37, False)
            End If

        Catch ex As Exception

            ReportQuestion(37, False)

        End Try

    End Sub


    Private Sub Question2()

        Try
            If objWorkbookTowSheetOne Is Nothing Then
                ReportQuestion(38, False)
                Exit Sub
            End If

            ' A cell containing this word fails even if it also contains the word checked next, so
            ' the order of the two checks matters.
            If InStr(objWorkbookTowSheetOne.Range("A7").Value, "مدير") > 0 Then
                ReportQuestion(38, False)
                Exit Sub
            End If

            If InStr(objWorkbookTowSheetOne.Range("A7").Value, "مسؤول") > 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(38))
            Else
                ReportQuestion(38, False)
            End If

        Catch ex As Exception

            ReportQuestion(38, False)

        End Try

    End Sub


    Private Sub Question3()

        Try

            If objWorkbookTowSheetOne Is Nothing Then
                ReportQuestion(39, False)
                Exit Sub
            End If

            ' The comparison is numeric, so 50 passes while an empty cell compares as zero and
            ' fails.
            If objWorkbookTowSheetOne.Range("C8").Value = 50 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(39))
            Else
                ReportQuestion(39, False)
            End If

        Catch ex As Exception

            ReportQuestion(39, False)

        End Try

    End Sub

    Private Sub Question4()

        Try


            If objWorkbookTowSheetTow Is Nothing Then
                ReportQuestion(40, False)
                Exit Sub
            End If

            ' All four cells must match. And evaluates every operand, so each cell is read even
            ' after a mismatch.
            If Trim(objWorkbookTowSheetTow.Range("A2").Value) = "مدقق" And _
               Trim(objWorkbookTowSheetTow.Range("B2").Value) = "م" And _
               Trim(objWorkbookTowSheetTow.Range("A5").Value) = "موزع" And _
               Trim(objWorkbookTowSheetTow.Range("B5").Value) = "ز" Then

                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(40))
            Else
                ReportQuestion(40, False)
            End If

        Catch ex As Exception

            ReportQuestion(40, False)

        End Try

    End Sub


    Private Sub Question5()

        Try

            ' Passes only when the bound first workbook carries the fixed file name and a file
            ' exists at the fixed path. CheckOpen does not clear objWorkbookOne, so this may still
            ' be the workbook opened in StartPart.
            If objWorkbookOne.Name.ToLower = "نماذج تسويقية.xlsx" And _
                FileExists("c:\كامبردج\نماذج تسويقية.xlsx") Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(41))
            Else
                ReportQuestion(41, False)
            End If

        Catch ex As Exception

            ReportQuestion(41, False)

        End Try


    End Sub


End Class
