''' <summary>
''' Grades a spreadsheet task on an accounting courses workbook: StartPart opens the exam file in a
''' visible Excel instance on its management courses sheet and records its path in strDBPath, and
''' CorrectPart later checks what the candidate left open. CheckOpen rebinds the shared workbook and
''' sheet fields before Question1 to Question5 read them. The questions cover sub-questions 151 to
''' 158, adding the mark of each passed one to the part mark and reporting the rest as wrong.
''' </summary>
Public Class Part_24
    Inherits PartsBase

    ''' <summary>
    ''' Becomes True after CheckOpen handles its second COM error, and then CorrectPart calls
    ''' CheckOpen again.
    ''' </summary>
    Private bolErr As Boolean = False


    Public Overrides Sub StartPart(ByVal intPartID As Integer)

        objExcelApplication = New Microsoft.Office.Interop.Excel.Application
        objExcelApplication.Visible = True

        Dim Que_FilesTableAdapter As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim Que_FilesTable As DataTable
        Que_FilesTable = Que_FilesTableAdapter.GetDataByPartID(intPartID)
        Dim Que_FilesRow As DataRow

        For Each Que_FilesRow In Que_FilesTable.Rows
            ' Every row whose path contains the file name is opened in turn; the last one leaves
            ' its workbook, sheet and path in the shared fields.
            If CStr(Que_FilesRow.Item("file_path")).Contains("Accounting Courses.xlsx") Then
                strDBPath = CStr(Que_FilesRow.Item("file_path"))

                objWorkbookOne = objExcelApplication.Workbooks.Open(CStr(Que_FilesRow.Item("file_path")))

                objWorkbookOneSheetOne = objWorkbookOne.Worksheets("management courses")

                objWorkbookOne.Activate()
                objWorkbookOneSheetOne.Activate()

            End If
        Next

        objExcelApplication.ActiveWindow.Activate()


    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        MyBase.CorrectPart(intPartID)
        objGlobalCandidate.Can_Part_Mark = 0

        If CheckOpen() Then

            Question1()
            Question2()
            Question3()
            Question4()
            Question5()

        Else

            ' If the retry also fails, or CheckOpen failed without bolErr, all eight sub-questions
            ' 151 to 158 are reported wrong.
            If bolErr Then

                If CheckOpen() Then

                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()

                Else
                    For i = 151 To 158
                        ReportQuestion(i, False)
                    Next
                End If

            Else
                For i = 151 To 158
                    ReportQuestion(i, False)
                Next
            End If

        End If

        ' With a part mark of 8 and 4 exam parts, the total grows by 2.
        objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)
    End Sub

    Private Function CheckOpen() As Boolean

        Try
            ' True only with exactly one workbook open; the shared workbook is rebound to it so
            ' Question5 reads its current name.
            If objExcelApplication.Workbooks.Count = 1 Then
                objWorkbookOne = objExcelApplication.Workbooks.Item(1)
                Dim tblSheetList As List(Of String)
                tblSheetList = GetWorkBookSheets(objWorkbookOne)

                ' Cleared first so that a workbook without a sheet named exactly management
                ' courses leaves Nothing for the questions to fail on.
                objWorkbookOneSheetOne = Nothing

                If tblSheetList.Contains("management courses") Then

                    objWorkbookOneSheetOne = objWorkbookOne.Worksheets("management courses")

                End If
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            ElseIf ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                bolErr = True

                ' The retry's result is discarded, so this call returns False and the retry that
                ' counts is the one in CorrectPart.
                CheckOpen()

            Else
                Throw ex
            End If
        End Try

    End Function

    Private Sub Question1()
        Try
            If objWorkbookOneSheetOne Is Nothing Then
                For i = 151 To 154
                    ReportQuestion(i, False)
                Next
                Exit Sub
            End If

            ' Cell text is trimmed before comparison, so a value with surrounding spaces still
            ' earns 151.
            If Trim(objWorkbookOneSheetOne.Range("A1").Value) = "Data" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(151))
            Else
                ReportQuestion(151, False)
            End If

            If Trim(objWorkbookOneSheetOne.Range("E1").Value) = "year 2009" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(152))
            Else
                ReportQuestion(152, False)
            End If

            ' Size and underline must both match for 153; And evaluates both reads, and any read
            ' that throws fails all four sub-questions 151 to 154.
            If objWorkbookOneSheetOne.Range("A1").Font.Size = 14 And objWorkbookOneSheetOne.Range("A1").Font.Underline = 2 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(153))
            Else
                ReportQuestion(153, False)
            End If

            If objWorkbookOneSheetOne.Range("E1").Font.Size = 14 And objWorkbookOneSheetOne.Range("E1").Font.Underline = 2 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(154))
            Else
                ReportQuestion(154, False)
            End If
        Catch ex As Exception
            For i = 151 To 154
                ReportQuestion(i, False)
            Next
        End Try
    End Sub

    Private Sub Question2()
        Try
            If objWorkbookOneSheetOne Is Nothing Then
                ReportQuestion(155, False)
                Exit Sub
            End If

            Dim bolWrong As Boolean = False
            Dim bolright As Boolean = True

            Dim i As Integer = 0
            ' Rows 3 to 6 must each multiply B by C in either order; spaces are stripped, so = B4
            ' * C4 becomes =B4*C4 and passes.
            For count As Integer = 3 To 6
                Dim strTest As String = objWorkbookOneSheetOne.Range("D" & count).Formula

                strTest = strTest.Replace(" ", "")
                ' Despite its name, bolWrong is True when the row's formula matches, and one
                ' mismatched row clears bolright and fails 155.
                bolWrong = (strTest = "=B" & count & "*C" & count Or strTest = "=C" & count & "*B" & count)

                If Not bolWrong Then

                    bolright = False

                End If

            Next

            If bolright Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(155))
            Else
                ReportQuestion(155, False)
            End If
        Catch ex As Exception
            ReportQuestion(155, False)
        End Try
    End Sub

    Private Sub Question3()
        Try
            If objWorkbookOneSheetOne Is Nothing Then
                ReportQuestion(156, False)
                Exit Sub
            End If
            ' Both A11 and A12 must hold their fiscal year labels, after trimming, to earn 156.
            If Trim(objWorkbookOneSheetOne.Range("A11").Value) = "Fiscal Year 2008" And Trim(objWorkbookOneSheetOne.Range("A12").Value) = "Fiscal Year 2009" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(156))
            Else
                ReportQuestion(156, False)
            End If
        Catch ex As Exception
            ReportQuestion(156, False)
        End Try
    End Sub

    Private Sub Question4()
        Try
            If objWorkbookOneSheetOne Is Nothing Then
                ReportQuestion(157, False)
                Exit Sub
            End If

            ' Upper-casing makes =sum(d3:d6) match; any other formula text, such as =SUM(D3:D5),
            ' fails 157.
            If objWorkbookOneSheetOne.Range("D7").Formula.ToString.ToUpper = "=SUM(D3:D6)" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(157))
            Else
                ReportQuestion(157, False)
            End If
        Catch ex As Exception
            ReportQuestion(157, False)
        End Try
    End Sub

    Private Sub Question5()
        Try
            ' Scores only when the open workbook is named time table.xlsx in any letter case and
            ' that file exists in c:\valtezo; it does not need the sheet.
            If objWorkbookOne.Name.ToLower = "time table.xlsx" And FileExists("c:\valtezo\time table.xlsx") Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(158))
            Else
                ReportQuestion(158, False)
            End If
        Catch ex As Exception
            ReportQuestion(158, False)
        End Try
    End Sub

End Class
