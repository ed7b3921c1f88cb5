' Grades one practical Excel part. StartPart launches a visible Excel instance and opens the task
' workbook listed for the part, and CorrectPart later inspects whatever the candidate left open.
' CorrectPart zeroes the part mark and lets CheckOpen rebind the shared workbook and sheet fields.
' It then runs five checks, each adding a sub-question mark or reporting it through
' ReportQuestion, and finally folds the part mark into the candidate's total. The checks depend on
' StartPart having set objExcelApplication first, and each one turns its own errors into failed
' sub-questions.
Imports Microsoft.Office.Interop

Public Class Part_8
    Inherits PartsBase

    ''' <summary>
    ''' Set only by CheckOpen when it meets the second HRESULT case. No code in this class resets
    ''' it, so once True it keeps steering CorrectPart into its retry branch.
    ''' </summary>
    Dim bolErr As Boolean = False

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        ' A fresh Excel instance is created and shown for the candidate to work in; CheckOpen and
        ' the questions later read it through the inherited objExcelApplication field.
        objExcelApplication = New Excel.Application
        objExcelApplication.Visible = True

        '''''''''''''''''''''''''' Excel ''''''''''''''''''''''''''''''
        Dim Que_FilesTableAdapter As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtFiles As DataTable = Que_FilesTableAdapter.GetDataByPartID(intPartID)
        ' Every file row for the part is scanned, and only a path containing the expected workbook
        ' name is opened; if several rows match, objWorkbookOne ends up holding the last one
        ' opened.
        For Each row As DataRow In dtFiles.Rows
            If CStr(row("file_path")).Contains("المشتريات المحلية.xlsx") Then
                objWorkbookOne = objExcelApplication.Workbooks().Open(CStr(row("file_path")))
                ' The sheet is fetched by name without a prior check, so a workbook lacking it
                ' raises an error that StartPart does not catch.
                objWorkbookOneSheetOne = objWorkbookOne.Worksheets("المبيعات")
                objWorkbookOne.Activate()
                objWorkbookOneSheetOne.Activate()
            End If
        Next
        objExcelApplication.ActiveWindow.Activate()
        '''''''''''''''''''''''''' Excel ''''''''''''''''''''''''''''''
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        MyBase.CorrectPart(intPartID)
        ' The part mark must start at zero because every Question method only adds to it with +=.
        objGlobalCandidate.Can_Part_Mark = 0


        ' If the workbook count is anything other than one, CheckOpen returns False and every
        ' sub-question from 42 through 47 is reported as failed.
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
                For i As Integer = 42 To 47
                    ReportQuestion(i)
                Next
            End If
        Else
            For i As Integer = 42 To 47
                ReportQuestion(i)
            Next

        End If

        ' The part contributes its mark divided by the exam's part count; for example, a part mark
        ' of 10 in a five-part exam adds 2 to Can_Mark.
        objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
    End Sub


#Region "Check if opened"

    ''' <summary>
    ''' Rebinds objWorkbookOne to the single open workbook, which after a Save As carries the
    ''' candidate's new name, and then looks up the task sheet again by name. The sheet field is
    ''' cleared first, so a missing sheet leaves it Nothing while the function still returns True;
    ''' each Question method then fails its own sub-questions.
    ''' </summary>
    Private Function CheckOpen() As Boolean

        Try

            '''''''''''''''''''''''''' Excel ''''''''''''''''''''''''''''''
            If objExcelApplication.Workbooks.Count = 1 Then
                objWorkbookOne = objExcelApplication.Workbooks(1)
                ' The sheet list is consulted first so that an absent sheet produces Nothing
                ' instead of an error from Worksheets(name).
                Dim lst As List(Of String) = GetWorkBookSheets(objWorkbookOne)
                objWorkbookOneSheetOne = Nothing
                If lst.Contains("المبيعات") Then objWorkbookOneSheetOne = objWorkbookOne.Worksheets("المبيعات")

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
                ' The result of this recursive call is discarded; only the workbook and sheet
                ' fields it sets remain in effect.
                CheckOpen()

            Else
                Throw ex
            End If
        End Try

    End Function

#End Region

#Region "Question1"

    ' تنسيق
    ' اضبط حجم الأعمدة A حتى E إلى الحجم الملائم12
    Private Sub Question1()
        ' Chr maps 65 to 69 onto the letters A to E, so the loop checks the ranges "A:A" through
        ' "E:E". Each column width must equal exactly 12, and a single mismatch fails sub-question
        ' 42.
        Try
            ' A sheet left Nothing by CheckOpen fails the sub-question without any further call
            ' into Excel.
            If objWorkbookOneSheetOne Is Nothing Then ReportQuestion(42) : Exit Sub
            Dim bolTrue As Boolean = True


            For i As Integer = 65 To 69
                If objWorkbookOneSheetOne.Columns.Range(Chr(i) & ":" & Chr(i)).ColumnWidth <> 12 Then bolTrue = False
            Next

            If bolTrue Then
                ' CInt turns the configured mark into a whole number before it is added, so a
                ' fractional mark is rounded.
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(42))
            Else
                ReportQuestion(42)
            End If

        Catch ex As Exception
            ReportQuestion(42)
        End Try
    End Sub

#End Region

#Region "Question2"

    ' نسق الخلايا F1 إلى J1 دون لون، وعريض
    ' نسق الخلايا G1 إلى G7 ، H1 إلى H7، I1:I7 بلون برتقالي
    Private Sub Question2()
        Try
            If objWorkbookOneSheetOne Is Nothing Then ReportQuestion(43) : ReportQuestion(44) : Exit Sub

            ' Both sub-questions read cell F1 alone: it must be bold for 43 and have an exact
            ' numeric Font.Color for 44. An error in either check fails both in the catch.
            If objWorkbookOneSheetOne.Range("F1").Font.Bold = True Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(43))
            Else
                ReportQuestion(43)
            End If

            If objWorkbookOneSheetOne.Range("F1").Font.Color = 5287936.0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(44))
            Else
                ReportQuestion(44)
            End If


        Catch ex As Exception
            ReportQuestion(43)
            ReportQuestion(44)
        End Try
    End Sub

#End Region

#Region "Question3"

    ' أظهر الشبكة المحيطة بالخلايا A1 إلى G14 (المجموعة A كاملة)
    Private Sub Question3()
        Try
            If objWorkbookOneSheetOne Is Nothing Then ReportQuestion(45) : Exit Sub

            ' A DBNull line style is failed before the numeric comparison is reached. Only cell
            ' A14 is inspected, and its Borders.LineStyle must equal 1.
            If IsDBNull(objWorkbookOneSheetOne.Range("A14").Borders.LineStyle) Then ReportQuestion(45) : Exit Sub

            If objWorkbookOneSheetOne.Range("A14").Borders.LineStyle = 1 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(45))
            Else
                ReportQuestion(45)
            End If

        Catch ex As Exception
            ReportQuestion(45)
        End Try
    End Sub

#End Region

#Region "Question4"

    ' نسق الخلايا G2 حتى M2 لتكون بلون رمادي وبخط عريض
    Private Sub Question4()
        Try
            If objWorkbookOneSheetOne Is Nothing Then ReportQuestion(46) : Exit Sub
            Dim bolTrue As Boolean = True
            Dim bolBold As Boolean = True

            ' Chr(71) and Chr(72) give G and H, so only G2 and H2 are read. Colour and boldness
            ' are tracked separately, and sub-question 46 needs both to hold for each cell.
            For i As Integer = 71 To 72
                If Not (objWorkbookOneSheetOne.Range(Chr(i) & "2").Interior.ColorIndex = 23) Then bolTrue = False
                If Not (objWorkbookOneSheetOne.Range(Chr(i) & "2").Font.Bold = True) Then bolBold = False
            Next
            If bolTrue And bolBold Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(46))
            Else
                ReportQuestion(46)
            End If

        Catch ex As Exception
            ReportQuestion(46)
        End Try
    End Sub

#End Region

#Region "Question5"

    'احفظ الملف بعنوان مبيعات آجلة.xlsx داخل المجلد c:\كامبردج
    Private Sub Question5()

        Try

            ' Name comes from the workbook that CheckOpen rebound to, and ToLower only changes the
            ' Latin extension letters. The file must also exist at the fixed path. There is no
            ' sheet check here, so a missing sheet does not block this mark.
            If objWorkbookOne.Name.ToLower() = "مبيعات آجلة.xlsx" And FileExists("c:\كامبردج\مبيعات آجلة.xlsx") Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(47))
            Else
                ReportQuestion(47)
            End If

        Catch ex As Exception
            ReportQuestion(47)
        End Try

    End Sub

#End Region


End Class
