' Grades one exam part in which a candidate edits a PowerPoint presentation. StartPart opens the
' part's reference file. CorrectPart then calls CheckOpen, which finds the candidate's
' presentation and the system presentation among the open ones and stores their positions. The
' five Question routines each either add a sub-question mark to the candidate's part mark or
' report that sub-question as unearned. If PowerPoint rejects a call, the candidate is told and
' the check is repeated.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop

Public Class Part_21
    Inherits PartsBase

    ''' <summary>
    ''' Index into Presentations (which starts at 1) of the candidate's presentation, or -1 when
    ''' none is found; CheckOpen sets it, and Questions 2 to 4 read it.
    ''' </summary>
    Private IntUserDoc As Integer = -1
    ''' <summary>
    ''' Index of the system presentation, or -1; Question5 reads it.
    ''' </summary>
    Private IntSysDoc As Integer = -1
    ''' <summary>
    ''' Set when PowerPoint rejects a call. CorrectPart's ElseIf branch uses it to run CheckOpen
    ''' once more after such a rejection.
    ''' </summary>
    Private bolErr As Boolean = False

    ''' <summary>
    ''' Opens every file of the part whose path contains the reference file name: not read-only, not
    ''' untitled, with a window. If several match, objPresentation keeps the last one.
    ''' </summary>
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objPowerApplication = New PowerPoint.Application
        objPowerApplication.Visible = MsoTriState.msoTrue

        Dim FilesTA As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim objFilesDataTable As DataTable = FilesTA.GetDataByPartID(intPartID)

        For Each objFilesRow As DataRow In objFilesDataTable.Rows
            If CStr(objFilesRow.Item("file_path")).Contains("About the Exam.pptx") Then
                objPresentation = objPowerApplication.Presentations.Open(CStr(objFilesRow.Item("file_path")), MsoTriState.msoFalse, MsoTriState.msoFalse, MsoTriState.msoTrue)
            End If
        Next

        objPowerApplication.Activate()
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)

        Dim i As Integer

        Try
            MyBase.CorrectPart(intPartID)
            ' Cleared first because the mark is built up only by the += of each sub-question.
            objGlobalCandidate.Can_Part_Mark = 0
            If CheckOpen() Then
                ' Sub-question 133 is earned just for the candidate's presentation being found
                ' open.
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(133))
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            ElseIf bolErr = True Then
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(133))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
            End If
            ' Each part counts for an equal share of the exam. A part mark of 6 in a four-part
            ' exam adds 6 / 4 to Can_Mark.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
            ' Releases the slide list that CheckOpen built.
            Me.Dispose()
        Catch ex As Exception
            ' The exceptions are recognised by their HRESULT. A rejected call means
            ' the presentation program is busy, so the candidate is told, bolErr is set and the
            ' check runs again. Any other error is thrown on.
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen)
                bolErr = True
                objGlobalCandidate.Can_Part_Mark = 0
                If CheckOpen() Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(133))
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
                End If
                objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
                Me.Dispose()
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen)
                ' With the program unreachable, no check can run, so all six sub-questions 133 to
                ' 138 are reported as unearned and the error is logged.
                For i = 133 To 138
                    ReportQuestion(i)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If
        End Try

    End Sub

    Private Sub Dispose()
        If Not arrSlide Is Nothing Then
            arrSlide.Clear()
            arrSlide = Nothing
        End If
    End Sub

    Public Function CheckOpen() As Boolean
        Dim i As Integer
        Dim objSlide As PowerPoint.Slide
        Try
            ' Reading Count only probes whether PowerPoint still answers before the search below.
            i = objPowerApplication.Presentations.Count
        Catch ex As Exception
            If ex.HResult = &H80010001 Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(82), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen)
                bolErr = True
                ' After the candidate closes the message, the probe and search run again from the
                ' start.
                CheckOpen()
            ElseIf ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen)
                For i = 133 To 138
                    ReportQuestion(i)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If
        End Try

        ' Reset so that indices from an earlier call cannot be reused if the presentations have
        ' changed.
        IntUserDoc = -1
        IntSysDoc = -1
        If objPowerApplication.Presentations.Count > 0 Then
            For i = 1 To objPowerApplication.Presentations.Count
                ' The first presentation that matches is kept; later matches are ignored.
                If IntUserDoc = -1 Then
                    Try
                        ' Shapes(3) is read below, so at least three shapes are needed. Any error,
                        ' such as a shape with no text frame, means no match.
                        If objPowerApplication.Presentations(i).Slides(1).Shapes.Count > 2 Then
                            If objPowerApplication.Presentations(i).Name = "Valtezo International Center.pptx" OrElse _
                             objPowerApplication.Presentations(i).Slides(1).Shapes(3).TextFrame.TextRange.Text = "***" OrElse _
                             objPowerApplication.Presentations(i).Slides(1).Shapes(1).TextFrame.TextRange.Text.Trim.StartsWith("Fabrikam Trading Ltd.") Then IntUserDoc = i
                        End If
                    Catch ex As Exception
                        IntUserDoc = -1
                    End Try
                End If
                If IntSysDoc = -1 Then
                    Try
                        ' A shape looked up by the name "Rectangle 2" throws if that shape is
                        ' missing; the Catch treats that as no match.
                        If objPowerApplication.Presentations(i).Name = "About the Exam.pptx" OrElse objPowerApplication.Presentations(i).Name = "Valtezo International Diploma in Business.pptx" OrElse Trim(objPowerApplication.Presentations(i).Slides(1).Shapes("Rectangle 2").TextFrame.TextRange.Text.Trim.StartsWith("Please complete the below data to provide additional information")) Then
                            IntSysDoc = i
                        End If
                    Catch ex As Exception
                        IntSysDoc = -1
                    End Try

                End If
            Next
        End If

        If IntUserDoc <> -1 Then
            ' Filled with the user presentation's slides in collection order, for the slide
            ' lookups in the question routines.
            arrSlide = New ArrayList
            For Each objSlide In objPowerApplication.Presentations(IntUserDoc).Slides
                arrSlide.Add(objSlide)
            Next
            Return True
        Else
            ' Without the candidate's presentation, no sub-question can be checked, so all six are
            ' reported as unearned.
            For i = 133 To 138
                ReportQuestion(i)
            Next
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks the text on the first slide. If any text shape still contains the old phrase, the
    ''' sub-question fails at once. Otherwise the mark is given only if the shape named "Rectangle
    ''' 3" contains the new phrase. Both tests ignore case and surrounding spaces.
    ''' </summary>
    Private Sub Question1()
        Dim objShape As PowerPoint.Shape
        Try
            objSlide = GetSlide(0)
            If Not objSlide Is Nothing Then
                For Each objShape In objSlide.Shapes
                    If objShape.HasTextFrame Then
                        If InStr(objShape.TextFrame.TextRange.Text.Trim.ToLower, "primary future plans") > 0 Then
                            ReportQuestion(134)
                            Exit Sub
                        End If
                    End If
                Next
                For Each objShape In objSlide.Shapes
                    If objShape.HasTextFrame Then
                        If objShape.Name = "Rectangle 3" Then
                            If InStr(objShape.TextFrame.TextRange.Text.Trim.ToLower, "professional qualifications") > 0 Then
                                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(134))
                                Exit Sub
                            End If
                        End If
                    End If
                Next
            End If
            ' Reached when no shape named "Rectangle 3" holds the new phrase, or when there is no
            ' first slide.
            ReportQuestion(134)
        Catch ex As Exception
            ReportQuestion(134)
        End Try
    End Sub

    Private Sub Question2()
        Try
            ' The template name must match exactly, including case.
            If objPowerApplication.Presentations(IntUserDoc).TemplateName = "Apex" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(135))
            Else
                ReportQuestion(135)
            End If
        Catch ex As Exception
            ReportQuestion(135)
        End Try
    End Sub

    Private Sub Question3()
        Try
            ' Passes only when the slides are set to landscape.
            If objPowerApplication.Presentations(IntUserDoc).PageSetup.SlideOrientation = MsoOrientation.msoOrientationHorizontal Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(136))
            Else
                ReportQuestion(136)
            End If
        Catch ex As Exception
            ReportQuestion(136)
        End Try
    End Sub

    Private Sub Question4()
        Try
            ' A SlideID stays the same when a slide is moved, while SlideIndex is its current
            ' position. The slide with ID 259 passes only if its index equals the slide count,
            ' meaning it has been moved to the end.
            objSlide = GetSlideBySlideID(259)
            If Not objSlide Is Nothing Then
                If objSlide.SlideIndex = objPowerApplication.Presentations(IntUserDoc).Slides.Count Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(137))
                Else
                    ReportQuestion(137)
                End If
            Else
                ReportQuestion(137)
            End If
        Catch ex As Exception
            ReportQuestion(137)
        End Try
    End Sub

    Private Sub Question5()
        Try
            ' The system presentation's full path, compared without regard to case, must be the
            ' fixed path, so it must have been saved there. If IntSysDoc is -1, the index throws
            ' and the Catch reports the sub-question.
            If objPowerApplication.Presentations(IntSysDoc).FullName.ToLower = "c:\valtezo\valtezo international diploma in business.pptx" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(138))
            Else
                ReportQuestion(138)
            End If
        Catch ex As Exception
            ReportQuestion(138)
        End Try
    End Sub

End Class
