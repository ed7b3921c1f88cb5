' Grades a PowerPoint task by opening a visible PowerPoint instance for the candidate and later
' inspecting the candidate's presentation through COM. CorrectPart first calls CheckOpen, which
' finds the candidate's presentation and copies its slides into arrSlide. When CheckOpen succeeds,
' CorrectPart adds sub-question 19's mark and runs Question1 to Question5, each of which grades
' one of sub-questions 20 to 24. The summed part mark is then folded into the candidate's overall
' mark. Two COM HRESULTs get special handling: one allows a single retry, and the other fails the
' whole part.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Public Class Part_4
    Inherits PartsBase


    ''' <summary>
    ''' One-based index of the candidate's presentation in Presentations, or -1 when none was found.
    ''' Set by CheckOpen and read by Question2, Question4 and Question5.
    ''' </summary>
    Private IntUserDoc As Int32 = -1
    ''' <summary>
    ''' Set after the first rejected COM call. The next rejection is then reported instead of being
    ''' retried again.
    ''' </summary>
    Private bolErr As Boolean = False

    ''' <summary>
    ''' Creates a fresh, visible PowerPoint instance and brings it to the front. CorrectPart later
    ''' grades whatever the candidate leaves open in this same instance.
    ''' </summary>
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objPowerApplication = New PowerPoint.Application()
        objPowerApplication.Visible = True
        objPowerApplication.Activate()
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try

            ' Can_Part_Mark is zeroed after the base call, so only marks earned below count toward
            ' this part.
            MyBase.CorrectPart(intPartID)
            objGlobalCandidate.Can_Part_Mark = 0
            If CheckOpen() Then
                objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(19))
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            ElseIf bolErr Then
                If (CheckOpen()) Then
                    objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(19))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
            End If
            ' The part mark is averaged over the exam's parts. For example, a part mark of 60 with
            ' 3 parts adds 20 to Can_Mark.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
            ' Runs only on paths that finish grading, releasing the slide list built by CheckOpen.
            Dispose()
        Catch ex As Exception
            ' The COM error is recognised only by its HRESULT. Any other error falls
            ' through to the rethrow below.
            If (ex.HResult = &H80010001) Then
                ' A rejection raised outside CheckOpen gets one full regrade here, restarting the
                ' part mark from zero.
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                bolErr = True
                objGlobalCandidate.Can_Part_Mark = 0
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(19))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
                objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
                Dispose()
                Exit Sub
            ElseIf (ex.HResult = &H800706BA) Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                ' Sub-questions 19 to 24 are all this part grades, so every one of them is
                ' reported as failed.
                For i As Int32 = 19 To 24
                    MyBase.ReportQuestion(i, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Exit Sub
            End If
            ' Any other error propagates to the caller unchanged.
            Throw ex
        End Try
    End Sub


    Private Sub Dispose()
        If arrSlide IsNot Nothing Then
            arrSlide.Clear()
            arrSlide = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns True and fills arrSlide only when a candidate presentation is found. Otherwise it
    ''' reports sub-questions 19 to 24 as failed, except on the first rejected call, which returns
    ''' False without reporting.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Dim intDocCount As Int32
        Try
            intDocCount = objPowerApplication.Presentations.Count
        Catch ex As Exception
            If (ex.HResult = &H80010001) Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                ' The first rejection returns without reporting so CorrectPart retries once
                ' through its ElseIf branch. A later rejection falls through and is reported.
                If Not bolErr Then
                    bolErr = True
                    Return False
                End If
            ElseIf (ex.HResult = &H800706BA) Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                For i As Int32 = 19 To 24
                    MyBase.ReportQuestion(i, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If
        End Try
        ' Reset on every call, so a retry never reuses the index from an earlier attempt.
        IntUserDoc = -1
        If intDocCount > 0 Then
            For K As Int32 = 1 To objPowerApplication.Presentations.Count
                ' Stops matching after the first hit, so the lowest matching index wins.
                If IntUserDoc = -1 Then
                    Try
                        ' A presentation is accepted if the third shape on its first slide holds
                        ' the marker text, or if its name equals one of two fixed file names. All
                        ' three tests are evaluated, so a missing text frame raises an error, and
                        ' that presentation is simply skipped.
                        If objPowerApplication.Presentations(K).Slides(1).Shapes.Count > 2 Then
                            If objPowerApplication.Presentations(K).Slides(1).Shapes(3).TextFrame.TextRange.Text = "***" Or objPowerApplication.Presentations(K).Name = "Example Training Centre.pptx" Or objPowerApplication.Presentations(K).Name = "المكتب الإقليمي.pptx" Then
                                IntUserDoc = K
                            End If
                        End If
                    Catch ex As Exception
                        IntUserDoc = -1
                    End Try
                End If
            Next
        End If
        If IntUserDoc <> -1 Then
            arrSlide = New ArrayList()
            For Each objItem As PowerPoint.Slide In objPowerApplication.Presentations(IntUserDoc).Slides
                arrSlide.Add(objItem)
            Next
            Return True
        Else
            For J As Int32 = 19 To 24
                MyBase.ReportQuestion(J, False)
            Next
            Return False
        End If
    End Function


    Private Sub Question1()
        Try
            ' The answer is counted as correct only if a shape named "Rectangle 3" on slide ID 261
            ' has the trimmed text "4". Otherwise sub-question 20 is reported.
            objSlide = GetSlideBySlideID(261)
            If objSlide IsNot Nothing Then

                For Each objShape As PowerPoint.Shape In objSlide.Shapes
                    If objShape.HasTextFrame Then
                        If objShape.Name = "Rectangle 3" Then
                            If objShape.TextFrame.TextRange.Text.Trim = "4" Then
                                objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(20))
                                Exit Sub
                            End If
                        End If
                    End If
                Next
                MyBase.ReportQuestion(20, False)
            Else

                MyBase.ReportQuestion(20, False)
            End If

        Catch ex As Exception
            MyBase.ReportQuestion(20, False)
        End Try
    End Sub

    Private Sub Question2()
        Try
            Dim bolFound As Boolean = False
            Dim intSlideId As Int32 = 0
            ' Slides are walked in their current order, and slide IDs 256 and 258 are exempt. The
            ' first remaining slide that lacks a visible slide number fails sub-question 21
            ' immediately.
            For i As Int32 = 1 To objPowerApplication.Presentations.Item(IntUserDoc).Slides.Count
                intSlideId = CType(objPowerApplication.Presentations.Item(IntUserDoc).Slides(i), PowerPoint.Slide).SlideID
                objSlide = GetSlideBySlideID(intSlideId)
                If objSlide IsNot Nothing Then
                    If Not objSlide.SlideID = 256 And Not objSlide.SlideID = 258 Then
                        If objSlide.HeadersFooters.SlideNumber.Visible = MsoTriState.msoTrue Then
                            bolFound = True
                        Else
                            MyBase.ReportQuestion(21, False)
                            Exit Sub
                        End If
                    End If
                Else
                    MyBase.ReportQuestion(21, False)
                    Exit Sub
                End If
            Next
            ' Stays False when every slide is exempt, so a deck made only of slides 256 and 258
            ' earns nothing here.
            If bolFound Then
                objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(21))
            End If
        Catch ex As Exception
            MyBase.ReportQuestion(21, False)
        End Try
    End Sub

    Private Sub Question3()
        Try
            ' Full marks are given only when both slide IDs 262 and 263 are gone from the
            ' presentation.
            If GetSlideBySlideID(262) Is Nothing And GetSlideBySlideID(263) Is Nothing Then
                objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(22))
            Else
                MyBase.ReportQuestion(22, False)
            End If
        Catch ex As Exception
            MyBase.ReportQuestion(22, False)
        End Try
    End Sub

    Private Sub Question4()
        Try
            objSlide = GetSlideBySlideID(260)
            If objSlide IsNot Nothing Then
                ' SlideIndex is one-based, so slide ID 260 must be the last slide. For example, it
                ' must sit at index 5 in a 5-slide deck.
                If objSlide.SlideIndex = objPowerApplication.Presentations.Item(IntUserDoc).Slides.Count Then
                    objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(23))
                Else
                    MyBase.ReportQuestion(23, False)
                End If
            Else
                MyBase.ReportQuestion(23, False)
            End If
        Catch ex As Exception
            MyBase.ReportQuestion(23, False)
        End Try
    End Sub

    Private Sub Question5()
        Try
            ' Guards against IntUserDoc being -1, which would make the Presentations lookup fail.
            If IntUserDoc > 0 Then
                ' The presentation must have no unsaved changes, and its lower-cased full path
                ' must match one fixed path exactly.
                If objPowerApplication.Presentations.Item(IntUserDoc).Saved = MsoTriState.msoTrue And (objPowerApplication.Presentations.Item(IntUserDoc).FullName.ToLower) = "c:\كامبردج\المكتب الإقليمي.pptx" Then
                    objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(24))
                Else
                    MyBase.ReportQuestion(24, False)
                End If
            Else
                MyBase.ReportQuestion(24, False)
            End If
        Catch ex As Exception
            MyBase.ReportQuestion(24, False)
        End Try
    End Sub
End Class
