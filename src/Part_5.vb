' Grades a candidate's PowerPoint task by inspecting a live PowerPoint session through COM.
' StartPart opens a visible PowerPoint instance for the candidate. CorrectPart then calls
' CheckOpen, which finds the candidate's presentation, stores its index in IntUserDoc and caches
' its slides in arrSlide. Question1 to Question5 depend on both values, so they must run only
' after CheckOpen returns True. Each check either adds a sub-question mark to Can_Part_Mark or
' reports that sub-question through ReportQuestion, and the part total is then averaged into the
' candidate's overall mark.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop

Public Class Part_5
    Inherits PartsBase
    ''' <summary>
    ''' Holds the 1-based index in Presentations of the candidate's presentation, or -1 when none
    ''' matched. CheckOpen sets it, and Question2, Question4 and Question5 read it.
    ''' </summary>
    Dim IntUserDoc As Integer = -1
    ''' <summary>
    ''' Set when the application rejects a call, so that CorrectPart will try CheckOpen a second
    ''' time after the first attempt returns False.
    ''' </summary>
    Dim bolErr As Boolean = False

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        ' Later checks read presentations from this same instance, so a presentation the candidate
        ' opens in another PowerPoint process is not seen.
        objPowerApplication = New PowerPoint.ApplicationClass
        objPowerApplication.Visible = True
        objPowerApplication.Activate()
    End Sub

    'This sub execute the correct procedures
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            Dim bolOpenFile As Boolean
            Dim bolOpenFile2 As Boolean

            MyBase.CorrectPart(intPartID)

            ' The part mark is reset before any sub-question adds to it, so a rerun through the
            ' catch block starts again from zero.
            objGlobalCandidate.Can_Part_Mark = 0
            bolOpenFile = CheckOpen()
            If bolOpenFile Then
                ' Finding a matching presentation is itself worth sub-question 25.
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(25))

                Question1()
                Question2()
                Question3()
                Question4()

                Question5()
            Else
                ' The second attempt happens only after a rejected call. A plain "no presentation
                ' found" result is not retried.
                If bolErr Then
                    bolOpenFile2 = CheckOpen()
                    If bolOpenFile2 Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(25))

                        Question1()
                        Question2()
                        Question3()
                        Question4()

                        Question5()
                    End If
                End If
            End If
            ' The part mark is averaged across the exam's parts. For example, a part mark of 40
            ' with EXAM_PARTS_NO of 5 adds 8 to Can_Mark.
            objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)

            Dispose()
        Catch ex As Exception
            ' The exception is matched by its HRESULT. Any other error is rethrown.
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                bolErr = True

                ' After the message, the whole correction runs again. It resets the part mark at
                ' its start and adds to Can_Mark at its end.
                CorrectPart(intPartID)
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                ' Sub-questions 25 to 30 are all reported and the error is logged, so the part
                ' adds nothing more.
                For intCount As Integer = 25 To 30
                    ReportQuestion(intCount, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Drops the cached slide list so that the next CheckOpen builds it again from the current
    ''' presentation.
    ''' </summary>
    Private Sub Dispose()
        If arrSlide IsNot Nothing Then
            arrSlide.Clear()
            arrSlide = Nothing
        End If
    End Sub

    Public Function CheckOpen() As Boolean
        Try
            ' Reading the count probes the COM connection. If PowerPoint is busy or gone, the call
            ' throws, and the handlers below decide whether to retry or give up.
            Dim intCount As Integer = objPowerApplication.Presentations.Count
        Catch ex As Exception
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                bolErr = True
                CheckOpen()
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                For intCount As Integer = 25 To 30
                    ReportQuestion(intCount, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If
        End Try
        'reset
        IntUserDoc = -1
        ' Presentations are scanned from 1 upward. The IntUserDoc = -1 test keeps only the first
        ' match, so later matching presentations are ignored.
        If objPowerApplication.Presentations.Count > 0 Then
            For intCount As Integer = 1 To objPowerApplication.Presentations.Count
                If IntUserDoc = -1 Then
                    Try
                        ' A presentation matches when one of these holds: its first slide's first
                        ' shape text starts with a fixed phrase, its name equals one of two fixed
                        ' file names, or its third shape's text equals a marker.
                        If objPowerApplication.Presentations(intCount).Slides(1).Shapes.Count > 0 Then
                            ' OrElse stops at the first match, so Shapes(3) is read only when no
                            ' other test matched. If it is then missing, or the presentation has
                            ' no slides, the catch below runs and this presentation is skipped.
                            If (objPowerApplication.Presentations(intCount).Slides(1).Shapes(1).TextFrame.TextRange.Text.Trim.StartsWith("تاج- العقارات") OrElse objPowerApplication.Presentations(intCount).Name = "شركة النخبة لإدارة وتطوير العقارات.pptx" OrElse objPowerApplication.Presentations(intCount).Name = "التطوير العقاري.ppsx" OrElse objPowerApplication.Presentations(intCount).Slides(1).Shapes(3).TextFrame.TextRange.Text = "***") Then
                                IntUserDoc = intCount
                            End If
                        End If
                    Catch ex As Exception
                        'if error reset doc id to -1
                        IntUserDoc = -1
                    End Try
                End If
            Next
        End If

        If IntUserDoc <> -1 Then
            ' arrSlide keeps the slides in slide order with 0-based positions. Question3 compares
            ' its Count with a slide's 1-based SlideIndex.
            arrSlide = New ArrayList
            For Each mySlide As PowerPoint.Slide In objPowerApplication.Presentations(IntUserDoc).Slides
                arrSlide.Add(mySlide)
            Next

            Return True
        Else
            'if no suitable app found
            For intCount As Integer = 25 To 30
                ' When no presentation matches, every sub-question from 25 to 30 is reported.
                ReportQuestion(intCount, False)
            Next
            Return False
        End If

    End Function

    'This function will check correct for question 1
    Private Sub Question1()
        Try
            ' Sub-question 26 passes when any text-bearing shape on the slide at position 0
            ' contains the phrase. Exit Sub skips the failure report after the first hit.
            objSlide = GetSlide(0)
            If objSlide IsNot Nothing Then

                For Each mySshape As PowerPoint.Shape In objSlide.Shapes
                    If mySshape.HasTextFrame Then
                        If InStr(mySshape.TextFrame.TextRange.Text.Trim(), "تاجي العقارات") > 0 Then
                            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(26))
                            Exit Sub
                        End If
                    End If
                Next
                ReportQuestion(26)
            Else
                ReportQuestion(26)
            End If
        Catch ex As Exception
            ReportQuestion(26)
        End Try
    End Sub

    'This function will check correct for question 2
    Private Sub Question2()
        Try
            ' The template name must equal the fixed name exactly. Any exception, such as an
            ' invalid IntUserDoc, counts as a failure.
            If objPowerApplication.Presentations(IntUserDoc).TemplateName = "تدفق" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(27))
            Else
                ReportQuestion(27)
            End If
        Catch ex As Exception
            ReportQuestion(27)
        End Try
    End Sub

    'This function will check correct for question 3
    Private Sub Question3()
        Try
            ' The slide with SlideID 259 must be the last slide. For example, with 6 slides it
            ' passes at SlideIndex 6 and fails at SlideIndex 4.
            objSlide = GetSlideBySlideID(259)
            If Not objSlide Is Nothing Then
                If objSlide.SlideIndex = arrSlide.Count Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(28))
                Else
                    ReportQuestion(28)
                End If
            Else
                ReportQuestion(28)
            End If
        Catch ex As Exception
            ReportQuestion(28)
        End Try
    End Sub


    'This function will check correct for question 4
    Private Sub Question4()
        Try
            Dim HasFoot As Boolean = False
            Dim IntSlideID As Integer = 0
            ' Every slide needs a visible footer whose text contains the phrase, and the first
            ' slide that fails reports 29 and stops. HasFoot only becomes True after at least one
            ' slide passes, so a presentation with no slides earns nothing.
            For mySlide As Integer = 1 To objPowerApplication.Presentations(IntUserDoc).Slides.Count
                IntSlideID = objPowerApplication.Presentations(IntUserDoc).Slides(mySlide).SlideID
                objSlide = GetSlideBySlideID(IntSlideID)
                If objSlide IsNot Nothing Then
                    If objSlide.HeadersFooters.Footer.Visible = True Then
                        If InStr(objSlide.HeadersFooters.Footer.Text, "تاجي العقارات") Then
                            HasFoot = True
                        Else
                            ReportQuestion(29)
                            Exit Sub
                        End If
                    Else
                        ReportQuestion(29)
                        Exit Sub
                    End If
                Else
                    ReportQuestion(29)
                    Exit Sub
                End If
            Next
            If HasFoot = True Then objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(29))
        Catch ex As Exception
            ReportQuestion(29)
        End Try
    End Sub

    'This function will check correct for question 5
    Private Sub Question5()
        Try
            ' The presentation must have no unsaved changes and must sit at a fixed path. Because
            ' the full name is lower-cased, "C:\" and "c:\" both match. And evaluates both
            ' conditions without short-circuiting.
            If objPowerApplication.Presentations(IntUserDoc).Saved = True And objPowerApplication.Presentations(IntUserDoc).FullName.ToLower = "c:\كامبردج\التطوير العقاري.ppsx" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(30))
            Else
                ReportQuestion(30)
            End If
        Catch ex As Exception
            ReportQuestion(30)
        End Try
    End Sub
End Class
