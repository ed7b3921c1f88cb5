' Grades a candidate's PowerPoint task by driving a PowerPoint instance through COM interop.
' StartPart opens a visible PowerPoint. CorrectPart later finds the candidate's presentation with
' CheckOpen, awards the opening sub-mark (127), and runs five checks; each check adds its sub-mark
' (128 to 132) or reports that sub-question as failed. All steps share objPowerApplication, the
' chosen presentation index IntUserDoc and the slide list arrSlide, so CheckOpen must succeed
' before any Question method runs. Two COM error codes are handled by showing a message and then
' either retrying or failing every sub-question, and any other error propagates.
Imports JalriRix.mdlFunctions
Imports JalriRix.mdlVariables
Imports JalriRix.GlobalDeclarations
Imports PowerPoint = Microsoft.Office.Interop.PowerPoint

Public Class Part_20
    Inherits PartsBase

    ''' <summary>
    ''' 1-based index into Presentations of the presentation being graded, or -1 when none matched;
    ''' CheckOpen sets it, and Question2, Question4 and Question5 read it.
    ''' </summary>
    Private IntUserDoc As Integer = -1

    ''' <summary>
    ''' Set while a retry after the first handled COM error is under way; CorrectPart reads it to
    ''' decide whether to call CheckOpen once more.
    ''' </summary>
    Private bolErr As Boolean = False

    ' Overrided method for starting the Power Point part.
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        ' A new instance is made visible and brought to the front so the candidate works in it;
        ' CorrectPart later inspects this same instance, so StartPart has to run first.
        objPowerApplication = New PowerPoint.Application
        objPowerApplication.Visible = Microsoft.Office.Core.MsoTriState.msoTrue
        objPowerApplication.Activate()
    End Sub

    ' Overrided method for correcting the Power Point part.
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            MyBase.CorrectPart(intPartID) 'it contains the way of report the question 
            ' Resets the part mark so that only this grading's sub-marks count.
            objGlobalCandidate.Can_Part_Mark = 0
            If CheckOpen() Then


                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(127))
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            ElseIf bolErr Then
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(127))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
            End If

            ' The part mark is divided by the number of exam parts; for example, a part mark of 10
            ' in a 5-part exam adds 2 to the candidate's total.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
            Dispose()
        Catch objException As Exception
            ' On this error the user is told, and the whole correction runs again from a zeroed
            ' part mark, so marks from the interrupted pass are discarded.
            If objException.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.Nothing), _
                                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation, _
                                 FormStartPosition.CenterScreen, False)
                bolErr = True
                objGlobalCandidate.Can_Part_Mark = 0
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(127))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
                objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
            ElseIf objException.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.Nothing).Replace("@@@", intPartNumber), _
                                                       MessageBoxButtons.OK, _
                                                       MessageBoxIcon.Exclamation, _
                                                       FormStartPosition.CenterScreen, False)

                For i As Integer = 127 To 132
                    ReportQuestion(i, False)
                Next

                objUnhandledExceptionRegister.UnhandledExceptionWrite(objException)
            Else
                Throw objException
            End If
        End Try
    End Sub

    ' Method for release all resources.
    Private Sub Dispose()
        ' Guarded because CheckOpen only builds the list when a matching presentation was found.
        If (Not arrSlide Is Nothing) Then
            arrSlide.Clear()
            arrSlide = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Finds the candidate's presentation and snapshots its slides. It returns True only when one
    ''' is found; otherwise it reports sub-questions 127 to 132 as failed.
    ''' </summary>
    Function CheckOpen() As Boolean

        Dim intPresentationsNo As Integer
        Dim objSlide As PowerPoint.Slide

        Try
            ' Presentations.Count is the first COM call, so connection errors surface here before
            ' the search starts.
            intPresentationsNo = objPowerApplication.Presentations.Count
        Catch ex As Exception
            ' Errors are told apart by their HRESULT, so any other error is rethrown.
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.Nothing), _
                                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation, _
                                 FormStartPosition.CenterScreen, False)
                bolErr = True
                ' The retried result becomes this call's result, so the caller need not retry
                ' again.
                CheckOpen = CheckOpen()
                bolErr = False
                Exit Function
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.Nothing).Replace("@@@", intPartNumber), _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Exclamation, _
                                                    FormStartPosition.CenterScreen, False)

                For i As Integer = 127 To 132
                    ReportQuestion(i, False)
                Next

                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If
        End Try
        IntUserDoc = -1
        If objPowerApplication.Presentations.Count > 0 Then
            For i As Integer = 1 To objPowerApplication.Presentations.Count
                ' Once a match is set, later presentations are skipped, so the first match in
                ' collection order wins.
                If IntUserDoc = -1 Then
                    Try
                        ' A presentation with no slides, or with fewer than three shapes when the
                        ' last test is reached, throws here and counts as no match. OrElse stops
                        ' at the first true test, so a name or first-shape match never reaches the
                        ' third-shape test.
                        If objPowerApplication.Presentations.Item(i).Slides(1).Shapes.Count > 0 Then
                            If objPowerApplication.Presentations.Item(i).Name = "Harbor Crest Real Estate Management and development.pptx" OrElse objPowerApplication.Presentations.Item(i).Name = "real estate development.ppsx" OrElse objPowerApplication.Presentations.Item(i).Slides(1).Shapes(1).TextFrame.TextRange.Text.Trim().StartsWith("Northwind Digital Ltd.") OrElse objPowerApplication.Presentations.Item(i).Slides(1).Shapes(3).TextFrame.TextRange.Text = "***" Then
                                IntUserDoc = i
                            End If
                        End If
                    Catch ex As Exception
                        IntUserDoc = -1
                    End Try

                End If
            Next
        End If
        If IntUserDoc <> -1 Then

            ' The list holds the slides in collection order and is used by GetSlide and by
            ' Question3's last-slide test.
            arrSlide = New ArrayList

            For Each objSlide In objPowerApplication.Presentations.Item(IntUserDoc).Slides
                arrSlide.Add(objSlide)
            Next objSlide

            CheckOpen = True
        Else
            For i As Integer = 127 To 132
                ReportQuestion(i, False)
            Next

            CheckOpen = False
        End If
    End Function
    Private Sub Question1()
        Try
            objSlide = GetSlide(0)
            If Not objSlide Is Nothing Then
                For Each objShape As PowerPoint.Shape In objSlide.Shapes
                    If objShape.HasTextFrame Then
                        ' The first text-bearing shape on the slide that contains the required
                        ' text earns mark 128; if no shape does, the loop ends and falls through
                        ' to the failure report.
                        If (InStr(objShape.TextFrame.TextRange.Text.Trim, "Sunhaven-Estates") > 0) Then
                            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(128))
                            Return
                        End If
                    End If
                Next objShape
                ReportQuestion(128, False)
            Else
                ReportQuestion(128, False)
            End If
        Catch ex As Exception
            ReportQuestion(128, False)
        End Try
    End Sub
    Private Sub Question2()
        Try
            ' TemplateName must match exactly, so a different spelling or case earns no mark.
            If objPowerApplication.Presentations.Item(IntUserDoc).TemplateName = "Flow" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(129))
            Else
                ReportQuestion(129, False)
            End If
        Catch ex As Exception
            ReportQuestion(129, False)
        End Try
    End Sub

    Private Sub Question3()
        Try
            objSlide = GetSlideBySlideID(259)
            If Not objSlide Is Nothing Then
                ' SlideIndex is 1-based, so with 6 slides the slide whose ID is 259 must have
                ' index 6, which means it must be the last slide.
                If objSlide.SlideIndex = arrSlide.Count Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(130))
                Else
                    ReportQuestion(130, False)
                End If
            Else
                ReportQuestion(130, False)
            End If

        Catch ex As Exception
            ReportQuestion(130, False)
        End Try
    End Sub

    Private Sub Question4()
        Try
            Dim intSlidID As Integer
            Dim FlagS1 As Boolean = False
            intSlidID = 0
            ' Every slide needs a visible footer containing the required text, and the first slide
            ' that fails reports 131 and exits. With no slides the loop never runs, FlagS1 stays
            ' False, and neither a mark nor a report is made.
            For i As Integer = 1 To objPowerApplication.Presentations.Item(IntUserDoc).Slides.Count
                intSlidID = objPowerApplication.Presentations.Item(IntUserDoc).Slides.Item(i).SlideID
                objSlide = GetSlideBySlideID(intSlidID)
                If Not objSlide Is Nothing Then
                    If objSlide.HeadersFooters.Footer.Visible = True Then
                        If InStr(objSlide.HeadersFooters.Footer.Text, "Sunhaven-Estates") <> 0 Then
                            FlagS1 = True
                        Else

                            ReportQuestion(131, False)
                            Exit Sub
                        End If
                    Else
                        ReportQuestion(131, False)
                        Exit Sub
                    End If
                Else
                    ReportQuestion(131, False)
                    Exit Sub
                End If
            Next
            If FlagS1 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(131))

            End If
        Catch ex As Exception
            ReportQuestion(131, False)
        End Try
    End Sub

    Private Sub Question5()
        Try
            ' And evaluates both sides, so the presentation must have no unsaved changes and its
            ' full path, compared in lower case, must equal the fixed target path.
            If objPowerApplication.Presentations.Item(IntUserDoc).Saved = True And objPowerApplication.Presentations.Item(IntUserDoc).FullName.ToLower = "c:\valtezo\real estate development.ppsx" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(132))
            Else
                ReportQuestion(132, False)
            End If
        Catch ex As Exception
            ReportQuestion(132, False)
        End Try
    End Sub

End Class
