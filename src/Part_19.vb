' Grades a PowerPoint task by inspecting the candidate's open presentation through COM. StartPart
' launches a visible PowerPoint instance; CorrectPart then calls CheckOpen, which picks the
' candidate's presentation, records its index in IntUserDoc and copies its slides into arrSlide.
' Only after that does it run Question1 to Question5, which read IntUserDoc and the shared
' objSlide. Each check either adds its sub-question mark (121 to 126) to Can_Part_Mark or reports
' that sub-question as failed. A rejected COM call is retried once, tracked through bolErr, and
' the part's share is finally added to the candidate's total.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports JalriRix.GlobalDeclarations

Public Class Part_19
    Inherits PartsBase

    ''' <summary>
    ''' Holds the 1-based index of the candidate's presentation in Presentations, or -1 when none
    ''' matched; CheckOpen resets it on every call.
    ''' </summary>
    Dim IntUserDoc As Integer = -1
    ''' <summary>
    ''' Set once a rejected COM call has been seen, so that CorrectPart may retry CheckOpen once and
    ''' CheckOpen does not retry itself more than once.
    ''' </summary>
    Dim bolErr As Boolean = False


    ''' <summary>
    ''' Starts a new visible PowerPoint instance and keeps it in the shared objPowerApplication,
    ''' which CheckOpen and the question checks later query.
    ''' </summary>
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objPowerApplication = New PowerPoint.Application
        objPowerApplication.Visible = MsoTriState.msoTrue
        objPowerApplication.Activate()
    End Sub
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            MyBase.CorrectPart(intPartID)
            ' Reset first so that a repeated grading run does not add marks on top of an earlier
            ' result.
            objGlobalCandidate.Can_Part_Mark = 0
            ' Sub-question 121 is credited just for the presentation being found open; each
            ' QuestionN call then adds its own mark or reports its own failure.
            If CheckOpen() = True Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(121))
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            Else
                ' A failed first CheckOpen that was caused by a rejected call (bolErr set) gets
                ' one more attempt at the whole sequence.
                If bolErr Then
                    If CheckOpen() Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(121))
                        Question1()
                        Question2()
                        Question3()
                        Question4()
                        Question5()
                    End If
                End If
            End If

            ' Adds only this part's share, for example a part mark of 8 with EXAM_PARTS_NO of 4
            ' adds 2 to Can_Mark.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
            Dispose()
        Catch ex As Exception
            ' COM errors are told apart by their HRESULT. Any other error is rethrown.
            If ex.HResult = &H80010001 Then
                ' On a rejected call the grading restarts from a zero part mark and runs the full
                ' sequence once more; an error thrown inside this Catch is not caught again.
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                bolErr = True
                objGlobalCandidate.Can_Part_Mark = 0
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(121))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
                objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
                Dispose()
            ElseIf ex.HResult = &H800706BA Then
                ' On this error the part is abandoned: sub-questions 121 to 126 are all reported
                ' failed, the error is logged and nothing is added to Can_Mark.
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", GlobalDeclarations.intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                For intQustID As Integer = 121 To 126
                    ReportQuestion(intQustID, False)
                Next
                GlobalDeclarations.objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Drops the slide list so that the next CheckOpen builds it afresh.
    ''' </summary>
    Private Sub Dispose()
        If arrSlide IsNot Nothing Then
            arrSlide.Clear()
            arrSlide = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Returns True after locating the candidate's presentation and filling arrSlide; otherwise it
    ''' reports all six sub-questions failed and returns False.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Dim intPptCount As Integer
        Try

            intPptCount = objPowerApplication.Presentations.Count
        Catch ex As Exception
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                ' Only the first rejected call retries; on the second, execution falls through
                ' with intPptCount still 0, so no presentation is found and False is returned.
                Dim bolRetry As Boolean = Not bolErr
                bolErr = True
                If bolRetry Then Return CheckOpen()
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", GlobalDeclarations.intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                For intQustID As Integer = 121 To 126
                    ReportQuestion(intQustID, False)
                Next
                GlobalDeclarations.objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If
        End Try
        IntUserDoc = -1
        If intPptCount > 0 Then
            ' Takes the first presentation whose first slide has more than two shapes and whose
            ' name is one of the two expected file names or whose third shape reads "***". Any
            ' error while probing a presentation, such as one with no slides, just skips it.
            For intDoc As Integer = 1 To objPowerApplication.Presentations.Count
                If IntUserDoc = -1 Then
                    Try
                        If objPowerApplication.Presentations(intDoc).Slides(1).Shapes.Count > 2 Then
                            If objPowerApplication.Presentations(intDoc).Name = "Northwind Institute.pptx" OrElse objPowerApplication.Presentations(intDoc).Name = "regional office.pptx" OrElse objPowerApplication.Presentations(intDoc).Slides(1).Shapes(3).TextFrame.TextRange.Text = "***" Then
                                IntUserDoc = intDoc
                            End If
                        End If
                    Catch ex As Exception
                        IntUserDoc = -1
                    End Try
                End If
            Next
        End If
        If IntUserDoc <> -1 Then
            ' Slides are added in slide order.
            arrSlide = New ArrayList
            For Each objSlide As PowerPoint.Slide In objPowerApplication.Presentations(IntUserDoc).Slides
                arrSlide.Add(objSlide)
            Next
            Return True

        Else
            For intQustID As Integer = 121 To 126
                ReportQuestion(intQustID, False)
            Next
            Return False
        End If
    End Function
    ''' <summary>
    ''' Credits 122 only when the slide with ID 261 has a text shape named "Rectangle 3" whose
    ''' trimmed text is "4".
    ''' </summary>
    Private Sub Question1()
        Try
            objSlide = GetSlideBySlideID(261)
            If objSlide IsNot Nothing Then
                Dim Shape As PowerPoint.Shape
                For Each Shape In objSlide.Shapes
                    If Shape.HasTextFrame Then
                        If Shape.Name = "Rectangle 3" Then
                            If Shape.TextFrame.TextRange.Text.Trim = "4" Then
                                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(122))
                                Exit Sub
                            End If
                        End If
                    End If
                Next
                ReportQuestion(122, False)
            Else
                ReportQuestion(122, False)
            End If
        Catch objException As Exception
            ReportQuestion(122, False)
        End Try
    End Sub
    Private Sub Question2()
        Try
            Dim bolCorrect, bolmaster As Boolean
            Dim intSlideID As Integer = 0
            bolCorrect = False
            ' Read from the slide master; the mark also requires this setting to be off.
            bolmaster = CBool(objPowerApplication.Presentations(IntUserDoc).SlideMaster.HeadersFooters.DisplayOnTitleSlide)
            For intCounter As Integer = 1 To objPowerApplication.Presentations(IntUserDoc).Slides.Count
                intSlideID = objPowerApplication.Presentations(IntUserDoc).Slides(intCounter).SlideID

                objSlide = GetSlideBySlideID(intSlideID)
                ' Slides with ID 256 and 258 are exempt, and any other slide without a visible
                ' slide number fails at once. bolCorrect turns True only if at least one
                ' non-exempt slide exists, so a deck holding only those two slides earns nothing.
                If intSlideID <> 256 And intSlideID <> 258 Then
                    If objSlide IsNot Nothing Then
                        If objSlide.HeadersFooters.SlideNumber.Visible = True Then
                            bolCorrect = True
                        Else
                            ReportQuestion(123, False)
                            Exit Sub
                        End If
                    Else
                        ReportQuestion(123, False)
                        Exit Sub
                    End If
                End If
            Next
            If bolCorrect And bolmaster = False Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(123))
            End If
        Catch objException As Exception
            ReportQuestion(123, False)
        End Try
    End Sub
    Private Sub Question3()
        Try
            ' Both slides must be gone; `And` does not short-circuit, so both lookups always run.
            If GetSlideBySlideID(264) Is Nothing And GetSlideBySlideID(263) Is Nothing Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(124))
            Else
                ReportQuestion(124, False)
            End If
        Catch objException As Exception
            ReportQuestion(124, False)
        End Try
    End Sub
    Private Sub Question4()
        Try
            objSlide = GetSlideBySlideID(259)
            If objSlide IsNot Nothing Then
                ' Slide 259 must be the second-to-last slide, for example SlideIndex 5 in a deck
                ' of 6 slides.
                If objSlide.SlideIndex = objPowerApplication.Presentations(IntUserDoc).Slides.Count - 1 Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(125))
                Else
                    ReportQuestion(125, False)
                End If
            Else
                ReportQuestion(125, False)
            End If
        Catch objException As Exception
            ReportQuestion(125, False)
        End Try
    End Sub
    Private Sub Question5()
        Try
            ' Guards the -1 index left when no presentation matched.
            If IntUserDoc > 0 Then
                ' The presentation must have no unsaved changes and be saved at the expected path;
                ' ToLower makes the path comparison case-insensitive.
                If objPowerApplication.Presentations(IntUserDoc).Saved = True And objPowerApplication.Presentations(IntUserDoc).FullName.ToLower = "c:\valtezo\regional office.pptx" Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(126))
                    Exit Sub
                End If
            End If
            ReportQuestion(126, False)
        Catch objException As Exception
            ReportQuestion(126, False)
        End Try
    End Sub
End Class
