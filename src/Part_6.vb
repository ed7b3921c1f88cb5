' Grades one exam part by driving PowerPoint through COM and inspecting the presentations open in
' it. StartPart launches a visible PowerPoint and opens the part's reference file. CorrectPart
' then calls CheckOpen, which finds the candidate's presentation and the reference presentation
' and fills arrSlide with the candidate's slides. Each QuestionN method reads that shared state,
' then either adds its sub-question mark to the part mark or reports the sub-question as failed.
' The part mark is then folded into the candidate's total.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.PowerPoint
Imports Microsoft.Office.Core

Imports JalriRix.VTTS


Public Class Part_6
    Inherits PartsBase

    '#Region "Feilds"
    Dim IntUserDoc As Integer = -1, IntSysDoc As Integer = -1, bolErr As Boolean = False
    '#End Region


    '#Region "Start Part"

    Public Overrides Sub StartPart(ByVal intPartID As Integer)


        ' With MsoTriState.msoTrue the PowerPoint window is shown to the candidate while the part
        ' runs.
        objPowerApplication = New PowerPoint.ApplicationClass
        objPowerApplication.Visible = MsoTriState.msoTrue
        Dim dtFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtCurrFiles = dtFiles.GetDataByPartID(intPartID)
        ' Only a file whose path contains the expected reference file name is opened; other files
        ' of the part are skipped.
        For Each drowCurrFile As DataRow In dtCurrFiles.Rows
            If CStr(drowCurrFile("file_path")).Contains("معلومات حول الامتحان.pptx") Then
                ' The arguments open it writable, under its own name, with a window.
                objPresentation = objPowerApplication.Presentations.Open(CStr(drowCurrFile("file_path")), MsoTriState.msoFalse, MsoTriState.msoFalse, MsoTriState.msoTrue)
            End If
        Next
        objPowerApplication.Activate()
    End Sub

    '#End Region

    '#Region "Correct Part"

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)

        ' Sub-question 31 is worth its mark whenever CheckOpen finds the candidate's presentation;
        ' 32 to 36 are scored by Question1 to Question5.
        Try
            MyBase.CorrectPart(intPartID)
            objGlobalCandidate.Can_Part_Mark = 0
            If CheckOpen() Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(31))
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            ElseIf bolErr Then
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(31))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
            End If
            ' Each part adds an equal share of the total, e.g. a part mark of 10 over 5 exam parts
            ' adds 2.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO

            Dispose()
        Catch ex As Exception
            ' Only these HRESULTs are handled; any other exception is rethrown.
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                bolErr = True
                objGlobalCandidate.Can_Part_Mark = 0
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(31))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
                objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
                Dispose()
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                For i As Integer = 31 To 36
                    ReportQuestion(i, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If


        End Try
    End Sub

    ''' <summary>
    ''' Releases the slide list built by CheckOpen so the next grading builds it afresh.
    ''' </summary>
    Private Sub Dispose()
        If Not arrSlide Is Nothing Then
            arrSlide.Clear()
            arrSlide = Nothing
        End If

    End Sub


    ''' <summary>
    ''' Returns True only when the candidate's presentation is found; in that case arrSlide holds
    ''' its slides in order.
    ''' </summary>
    Function CheckOpen() As Boolean
        Dim intNoDocs As Integer, i As Integer

        Try
            intNoDocs = objPowerApplication.Presentations.Count
        Catch ex As Exception
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                bolErr = True
                ' Retries the count after the candidate has been warned about the rejected call.
                CheckOpen()
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                For i = 31 To 36
                    ReportQuestion(i, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If


        End Try

        ' Both indexes are reset so a previous grading cannot leave a stale match.
        IntUserDoc = -1
        IntSysDoc = -1
        If objPowerApplication.Presentations.Count > 0 Then
            ' Presentations is a 1-based COM collection; the first presentation that matches each
            ' test is kept.
            For i = 1 To objPowerApplication.Presentations.Count
                If IntUserDoc = -1 Then
                    Try
                        ' A presentation counts as the candidate's when its first slide has at
                        ' least three shapes and it matches by file name, by third-shape text, or
                        ' by the opening of the first shape's text.
                        If objPowerApplication.Presentations.Item(i).Slides(1).Shapes.Count > 2 Then
                            If objPowerApplication.Presentations.Item(i).Name = "مركز كامبردج الدولي.pptx" OrElse objPowerApplication.Presentations.Item(i).Slides(1).Shapes.Item(3).TextFrame.TextRange.Text = "***" OrElse objPowerApplication.Presentations.Item(i).Slides(1).Shapes(1).TextFrame.TextRange.Text.Trim().StartsWith("مركز كامبردج الدولي") Then
                                IntUserDoc = i
                            End If
                        End If
                    Catch ex As Exception
                        ' A presentation without a first slide or without the shapes tested throws
                        ' here and is simply not matched.
                        IntUserDoc = -1
                    End Try

                End If
                If IntSysDoc = -1 Then
                    Try
                        ' A missing shape named "Rectangle 2" throws and leaves the reference
                        ' presentation unmatched.
                        If objPowerApplication.Presentations.Item(i).Name = "معلومات حول الامتحان.pptx" OrElse objPowerApplication.Presentations.Item(i).Name = "دبلوم كامبردج الدولي في إدارة الأعمال.pptx" OrElse CBool(Trim(objPowerApplication.Presentations.Item(i).Slides(1).Shapes.Item("Rectangle 2").TextFrame.TextRange.Text.Trim().StartsWith("الرجاء تعبئة البيانات أدناه للحصول على معلومات إضافية"))) Then
                            IntSysDoc = i
                        End If
                    Catch ex As Exception
                        IntSysDoc = -1
                    End Try

                End If
            Next
        End If

        If IntUserDoc <> -1 Then
            arrSlide = New ArrayList
            For Each sld As Slide In objPowerApplication.Presentations.Item(IntUserDoc).Slides
                arrSlide.Add(sld)
            Next
            Return True
        Else
            ' Without the candidate's presentation no sub-question can be judged, so 31 to 36 are
            ' all reported as failed.
            For i = 31 To 36
                ReportQuestion(i, False)
            Next
            Return False
        End If
    End Function

    ''' <summary>
    ''' Fails at once if any text shape on the first slide contains the first phrase; otherwise
    ''' scores only when the shape named "Rectangle 3" contains the second phrase.
    ''' </summary>
    Private Sub Question1()
        Try
            objSlide = GetSlide(0)
            If Not objSlide Is Nothing Then
                For Each objShape As PowerPoint.Shape In objSlide.Shapes
                    If CBool(objShape.HasTextFrame) = True Then
                        If InStr(objShape.TextFrame.TextRange.Text.Trim, "الخطط الأولية المستقبلية") > 0 Then
                            ReportQuestion(32, False)
                            Exit Sub
                        End If
                    End If

                Next
                For Each objShape As PowerPoint.Shape In objSlide.Shapes
                    If CBool(objShape.HasTextFrame) = True Then
                        If objShape.Name = "Rectangle 3" Then
                            If InStr(objShape.TextFrame.TextRange.Text.Trim, "المؤهلات المهنية") > 0 Then
                                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(32))
                                Exit Sub
                            End If
                        End If
                    End If

                Next
            End If
            ReportQuestion(32, False)

        Catch ex As Exception
            ReportQuestion(32, False)
        End Try
    End Sub

    Private Sub Question2()
        Try

            ' The template name must match exactly; any exception, e.g. IntUserDoc still -1,
            ' counts as a failure.
            If objPowerApplication.Presentations.Item(IntUserDoc).TemplateName = "انقلاب" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(33))
            Else
                ReportQuestion(33, False)
            End If
        Catch ex As Exception
            ReportQuestion(33, False)
        End Try
    End Sub

    Private Sub Question3()
        Try
            ' Scores 34 only for landscape slide orientation.
            If objPowerApplication.Presentations.Item(IntUserDoc).PageSetup.SlideOrientation = MsoOrientation.msoOrientationHorizontal Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(34))
            Else
                ReportQuestion(34, False)
            End If
        Catch ex As Exception
            ReportQuestion(34, False)
        End Try
    End Sub
    Private Sub Question4()
        Try
            ' The slide with ID 259 must be the last one: with 5 slides, its SlideIndex must be 5.
            objSlide = GetSlideBySlideID(259)
            If objSlide IsNot Nothing Then
                If objSlide.SlideIndex = arrSlide.Count Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(35))
                Else
                    ReportQuestion(35, False)
                End If
            Else
                ReportQuestion(35, False)
            End If

        Catch ex As Exception
            ReportQuestion(35, False)
        End Try
    End Sub
    Private Sub Question5()
        Try
            ' The reference presentation must have no unsaved changes and sit at the expected
            ' path; lowercasing FullName makes the comparison ignore letter case.
            If objPowerApplication.Presentations.Item(IntSysDoc).Saved = True And objPowerApplication.Presentations.Item(IntSysDoc).FullName.ToLower = "c:\كامبردج\دبلوم كامبردج الدولي في إدارة الأعمال.pptx" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(36))
            Else
                ReportQuestion(36, False)
            End If
        Catch ex As Exception
            ReportQuestion(36, False)
        End Try
    End Sub

    '#End Region


End Class
