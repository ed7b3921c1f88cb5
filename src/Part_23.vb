''' <summary>
''' Grades a spreadsheet task on a local purchases workbook: StartPart opens the exam file in a
''' visible Excel instance on its sales sheet, and CorrectPart later checks what the candidate left
''' open. CheckOpen rebinds the shared workbook and sheet fields that Question1 to Question5 read,
''' so it runs before them. Each question adds the mark of its sub-questions, numbered 145 to 150,
''' to the part mark when its check passes, and reports them wrong otherwise.
''' </summary>
Public Class Part_23
    Inherits PartsBase

    ''' <summary>
    ''' Set by CheckOpen when it handles its second COM error; CorrectPart then calls CheckOpen once
    ''' more.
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
            ' Matching is by path substring, so each matching row is opened in turn and the last
            ' one opened stays in the shared fields.
            If CStr(Que_FilesRow.Item("file_path")).Contains("Local Purchases.xlsx") Then
                objWorkbookOne = objExcelApplication.Workbooks.Open(CStr(Que_FilesRow.Item("file_path")))

                objWorkbookOneSheetOne = objWorkbookOne.Worksheets("sales")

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

            ' When CheckOpen returns False and bolErr is not set, all six sub-questions 145 to 150
            ' are reported wrong at once.
            If bolErr Then

                If CheckOpen() Then

                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()

                End If

            Else
                For i = 145 To 150
                    ReportQuestion(i, False)
                Next
            End If

        End If

        ' Each part weighs equally: a part mark of 10 with 5 exam parts adds 2 to the total.
        objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)

    End Sub

    Private Function CheckOpen() As Boolean

        Try
            ' Exactly one open workbook is required; none or several make the check fail.
            If objExcelApplication.Workbooks.Count = 1 Then
                ' Rebinding to the open workbook lets Question5 see the name it carries now, after
                ' any save under another name.
                objWorkbookOne = objExcelApplication.Workbooks.Item(1)

                Dim tblSheetList As List(Of String)
                tblSheetList = GetWorkBookSheets(objWorkbookOne)

                ' Cleared first so that a workbook lacking a sheet named exactly sales leaves
                ' Nothing, which every question turns into failed sub-questions.
                objWorkbookOneSheetOne = Nothing

                If tblSheetList.Contains("sales") Then

                    objWorkbookOneSheetOne = objWorkbookOne.Worksheets("sales")

                End If

                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' Shows message 81 with the part number in place of @@@, logs the exception and
            ' reports the workbook as not open.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            ElseIf ex.HResult = &H80010001 Then
                ' Warns, sets bolErr and retries, but the retry's result is discarded, so this
                ' call returns False and CorrectPart runs its own retry.
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                bolErr = True

                CheckOpen()

            Else
                Throw ex
            End If
        End Try

    End Function

    Private Sub Question1()

        Try
            If objWorkbookOneSheetOne Is Nothing Then
                ReportQuestion(145, False)
                Exit Sub
            End If
            Dim bolright As Boolean = True
            ' Character codes A to E build ranges such as A:A; any of the five columns with a
            ' width other than 12 fails 145.
            For i = Asc("A") To Asc("E")
                If objWorkbookOneSheetOne.Columns.Range(Chr(i) & ":" & Chr(i)).ColumnWidth <> 12 Then
                    bolright = False
                End If
            Next
            If bolright Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(145))
            Else
                ReportQuestion(145, False)

            End If
        Catch ex As Exception
            ReportQuestion(145, False)
        End Try

    End Sub

    Private Sub Question2()

        Try
            If objWorkbookOneSheetOne Is Nothing Then
                For i As Integer = 146 To 147
                    ReportQuestion(i, False)
                Next
                Exit Sub
            End If
            ' Bold and colour are scored separately, so 146 can pass while 147 fails.
            If objWorkbookOneSheetOne.Range("F1").Font.Bold = True Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(146))
            Else
                ReportQuestion(146, False)
            End If
            If objWorkbookOneSheetOne.Range("F1").Font.Color = 5287936.0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(147))
            Else
                ReportQuestion(147, False)
            End If
        Catch ex As Exception
            ReportQuestion(146, False)
            ReportQuestion(147, False)
        End Try

    End Sub

    Private Sub Question3()

        Try
            If objWorkbookOneSheetOne Is Nothing Then
                ReportQuestion(148, False)
                Exit Sub
            End If

            ' A DBNull style, which Excel gives when the borders of A14 are not all alike, fails
            ' 148 before the numeric comparison.
            If IsDBNull(objWorkbookOneSheetOne.Range("A14").Borders.LineStyle) Then
                ReportQuestion(148, False)
                Exit Sub
            End If

            If objWorkbookOneSheetOne.Range("A14").Borders.LineStyle = 1 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(148))
            Else
                ReportQuestion(148, False)
            End If
        Catch ex As Exception
            ReportQuestion(148, False)
        End Try

    End Sub

    Private Sub Question4()

        Try
            If objWorkbookOneSheetOne Is Nothing Then
                ReportQuestion(149, False)
                Exit Sub
            End If
            Dim bolRight As Boolean = True
            Dim bolright2 As Boolean = True
            For i = Asc("G") To Asc("H")

                If Not objWorkbookOneSheetOne.Range(Chr(i) & "2").Interior.ColorIndex = 23 Then
                    bolRight = False
                End If

            Next

            If bolRight Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(149))
            Else
                ReportQuestion(149, False)
            End If
        Catch ex As Exception
            ReportQuestion(149, False)
        End Try

    End Sub

    Private Sub Question5()

        Try
            ' Needs the open workbook to be named forward sales.xlsx in any letter case and that
            ' file to exist in c:\valtezo; it does not use the sheet, so it can score when sales
            ' is missing.
            If objWorkbookOne.Name.ToLower = "forward sales.xlsx" And FileExists("c:\valtezo\forward sales.xlsx") Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(150))
            Else
                ReportQuestion(150, False)
            End If
        Catch ex As Exception
            ReportQuestion(150, False)
        End Try
    End Sub


End Class
