' Grades a second Excel part in the same shape. StartPart opens the listed task workbook in a new
' visible Excel instance and records its path in strDBPath. CorrectPart later rebinds to the
' single open workbook and runs five checks covering sub-questions 48 through 55. Question1 grades
' four sub-questions and tracks how far it got, so an exception fails only those not yet graded.
' The other checks read cell text, formulas and the saved file name, and the part mark is finally
' added to the candidate's total as a share of the exam's part count.
Imports Microsoft.Office.Interop

Public Class Part_9
    Inherits PartsBase

    ''' <summary>
    ''' Becomes True only in CheckOpen's second HRESULT case, and nothing in this class sets it
    ''' back.
    ''' </summary>
    Dim bolErr As Boolean = False

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objExcelApplication = New Excel.Application
        objExcelApplication.Visible = True

        '''''''''''''''''''''''''' Excel ''''''''''''''''''''''''''''''
        Dim Que_FilesTableAdapter As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtFiles As DataTable = Que_FilesTableAdapter.GetDataByPartID(intPartID)
        For Each row As DataRow In dtFiles.Rows
            If CStr(row("file_path")).Contains("دورات المحاسبة.xlsx") Then
                ' The matched path is kept in the inherited strDBPath field before the workbook is
                ' opened.
                strDBPath = CStr(row("file_path"))
                objWorkbookOne = objExcelApplication.Workbooks().Open(CStr(row("file_path")))
                ' Unlike CheckOpen, this lookup has no existence check, so a workbook without the
                ' sheet raises an error out of StartPart.
                objWorkbookOneSheetOne = objWorkbookOne.Worksheets("دورات الإدارة")
                objWorkbookOne.Activate()
                objWorkbookOneSheetOne.Activate()
            End If
        Next
        objExcelApplication.ActiveWindow.Activate()
        '''''''''''''''''''''''''' Excel ''''''''''''''''''''''''''''''
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        MyBase.CorrectPart(intPartID)
        objGlobalCandidate.Can_Part_Mark = 0

        ' If no single open workbook can be confirmed, sub-questions 48 through 55 are all
        ' reported as failed.
        If CheckOpen() Then
            Question1()
            Question2()
            Question3()
            Question4()
            Question5()
        ElseIf bolErr Then
            If CheckOpen() Then
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            Else
                For i As Integer = 48 To 55
                    ReportQuestion(i)
                Next
            End If
        Else
            For i As Integer = 48 To 55
                ReportQuestion(i)
            Next

        End If

        ' With a part mark of 12 and four exam parts, for example, Can_Mark grows by 3.
        objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
    End Sub


#Region "Check if opened"

    ''' <summary>
    ''' Accepts only exactly one open workbook and fetches it again along with the task sheet. When
    ''' the sheet is absent, the sheet field stays Nothing but the function still returns True.
    ''' </summary>
    Private Function CheckOpen() As Boolean

        Try

            '''''''''''''''''''''''''' Excel ''''''''''''''''''''''''''''''
            If objExcelApplication.Workbooks.Count = 1 Then
                objWorkbookOne = objExcelApplication.Workbooks(1)
                Dim lst As List(Of String) = GetWorkBookSheets(objWorkbookOne)
                objWorkbookOneSheetOne = Nothing
                If lst.Contains("دورات الإدارة") Then objWorkbookOneSheetOne = objWorkbookOne.Worksheets("دورات الإدارة")

                Return True

            Else
                Return False

            End If

        Catch ex As Exception

            ' Excel exceptions are recognised by their HRESULT. This one means the
            ' Excel process is gone.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.Nothing).Replace("@@@", CStr(intPartNumber)), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.FormStartPosition.CenterScreen)
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False

            ElseIf ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.Nothing), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.FormStartPosition.CenterScreen)
                bolErr = True
                ' The recursive result is ignored; only the fields it assigns carry over.
                CheckOpen()

            Else
                Throw ex
            End If
        End Try

    End Function

#End Region


#Region "Question1"

    '• ضع العنوان "البيانات" في الخلية A1، ونسقه ليكون بحجم 14 وبصيغة underline، ويمتد على الخليتين A1 و B1 (دمج الخلايا B1 و A1). 
    '• ضع العنوان "السنة 2008" في الخلية E1، ونسقه ليكون بحجم 14 وبصيغة underline، ويمتد على الخليتين E1 و F1 (دمج الخلايا F1 و E1). 
    Private Sub Question1()

        ' intFirst always holds the first sub-question not yet graded, so the catch reports only
        ' from there up to 51. For example, an error while reading E1's font leaves intFirst at
        ' 51, and only 51 is failed.
        Dim intFirst As Integer = 48
        Try
            If objWorkbookOneSheetOne Is Nothing Then
                For i As Integer = 48 To 51
                    ReportQuestion(i)
                Next
                Exit Sub
            End If

            ' Trim strips surrounding spaces before the exact text match on the title.
            If Trim(CStr(objWorkbookOneSheetOne.Range("A1").Value)) = "البيانات" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(48))
            Else
                ReportQuestion(48)
            End If
            intFirst = 49

            If Trim(CStr(objWorkbookOneSheetOne.Range("E1").Value)) = "السنة 2008" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(49))
            Else
                ReportQuestion(49)
            End If
            intFirst = 50

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If objWorkbookOneSheetOne.Range("A1").Font.Size = 14 And objWorkbookOneSheetOne.Range("A1").Font.Underline = 2 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(50))
            Else
                ReportQuestion(50)
            End If
            intFirst = 51

            If objWorkbookOneSheetOne.Range("E1").Font.Size = 14 And objWorkbookOneSheetOne.Range("E1").Font.Underline = 2 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(51))
            Else
                ReportQuestion(51)
            End If

        Catch ex As Exception
            For i As Integer = intFirst To 51
                ReportQuestion(i)
            Next
        End Try

    End Sub

#End Region

#Region "Question2"

    ' نسق إمكانية احتجاز أي دورة من الدورات
    Private Sub Question2()

        Try
            If objWorkbookOneSheetOne Is Nothing Then ReportQuestion(52) : Exit Sub
            ' bolTrue holds the current row's result, while bolAllTrue latches to False after any
            ' failing row.
            Dim bolTrue As Boolean = False, bolAllTrue As Boolean = True
            Dim strF As String
            For i As Integer = 3 To 6
                ' For rows 3 to 6, the D formula with spaces removed must multiply B and C of the
                ' same row in either order. Row 4, for instance, accepts =B4*C4 or =C4*B4.
                strF = CStr(objWorkbookOneSheetOne.Range("D" & i).Formula)
                strF = strF.Replace(" ", "")
                bolTrue = (strF = "=B" & i & "*C" & i) Or (strF = "=C" & i & "*B" & i)
                If Not bolTrue Then bolAllTrue = False
            Next

            If bolAllTrue Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(52))
            Else
                ReportQuestion(52)
            End If

        Catch ex As Exception
            ReportQuestion(52)
        End Try
    End Sub

#End Region

#Region "Question3"

    ' أدخل النص التوضيحي "السنة المالية لعام 2008" في الخلية A11، والنص "السنة المالية لعام 2009" في الخلية A12
    Private Sub Question3()
        Try
            If objWorkbookOneSheetOne Is Nothing Then ReportQuestion(53) : Exit Sub

            ' A11 and A12 must both match after trimming, and either one being wrong fails
            ' sub-question 53.
            If Trim(CStr(objWorkbookOneSheetOne.Range("A11").Value)) = "السنة المالية لعام 2008" And Trim(CStr(objWorkbookOneSheetOne.Range("A12").Value)) = "السنة المالية لعام 2009" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(53))
            Else
                ReportQuestion(53)
            End If

        Catch ex As Exception
            ReportQuestion(53)
        End Try

    End Sub

#End Region

#Region "Question4"

    ' أدخل القيمة 2000 في الخلية D5 من خلال دالة الجمع 
    Private Sub Question4()

        Try
            If objWorkbookOneSheetOne Is Nothing Then ReportQuestion(54) : Exit Sub

            ''=SUM(D3:D6)
            If objWorkbookOneSheetOne.Range("D7").Formula.ToString().ToUpper = "=SUM(D3:D6)" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(54))
            Else
                ReportQuestion(54)
            End If

        Catch ex As Exception
            ReportQuestion(54)
        End Try

    End Sub

#End Region

#Region "Question5"

    'احفظ الملف بعنوان الجدول الزمني.xlsx داخل المجلد c:\كامبردج
    Private Sub Question5()

        Try

            ' The workbook name must match once lower-cased, and the file must also exist on disk.
            ' An unsaved or renamed workbook therefore fails sub-question 55.
            If objWorkbookOne.Name.ToLower() = "الجدول الزمني.xlsx" And FileExists("c:\كامبردج\الجدول الزمني.xlsx") Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(55))
            Else
                ReportQuestion(55)
            End If

        Catch ex As Exception
            ReportQuestion(55)
        End Try

    End Sub

#End Region


End Class
