' Grades a Word editing task with sub-question IDs 109 to 114, using the same start and correction
' flow as the other parts. StartPart opens a visible Word instance and keeps the part's file rows.
' CorrectPart zeroes the part mark and consults CheckOpen, then runs five independent checks.
' These cover the heading's alignment and underline, the removal of one sentence, the alignment of
' another, and whether the result was saved as a text file. The part mark then goes into the
' candidate's total as a share of the exam's part count, and Dispose drops the paragraph list.
Imports Microsoft.Office.Interop.Word

Partial Public Class Part_17
    Inherits JalriRix.PartsBase
    ''' <summary>
    ''' File rows whose file_part_id equals the part ID, set by StartPart.
    ''' </summary>
    Dim iRow() As DataRow
    '=====================
    Dim bolErr As Boolean = False
    ''' <summary>
    ''' bFindDoc controls sub-question 109; bolErr, above, permits a second CheckOpen attempt.
    ''' </summary>
    Dim bFindDoc As Boolean = False
    '=====================
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        ' Failures while creating Word or loading rows are rethrown to the caller.
        Try
            objWordApplication = New Microsoft.Office.Interop.Word.Application
            objWordDocument = New Microsoft.Office.Interop.Word.Document

            objWordApplication.Visible = True

            Dim tadData As New JalriRix.dsDataQueriesTableAdapters.Que_FilesTableAdapter
            Dim tblData As DataTable = tadData.GetDataByPartID(intPartID)

            ' The numeric part ID builds a filter such as file_part_id = 3.
            iRow = tblData.Select("file_part_id = " & intPartID)

            objWordApplication.Activate()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            ' The base CorrectPart runs before the part mark is reset to 0.
            MyBase.CorrectPart(intPartID)
            '=================
            objGlobalCandidate.Can_Part_Mark = 0
            '=================
            If CheckOpen() = True Then
                '===========================
                If bFindDoc = True Then
                    ' The mark passes through CInt, so a mark of 0.5 rounds to 0 and adds nothing.
                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(109))
                End If
                '===========================
                Me.Question1()
                Me.Question2()
                ' Each check reports only its own ID on failure, so all five always run once
                ' CheckOpen passes.
                Me.Question3()
                Me.Question4()
                Me.Question5()
            ElseIf bolErr = True Then
                ' The retry happens only when bolErr is set; a second False skips every check.
                If CheckOpen() = True Then
                    '===========================
                    If bFindDoc = True Then
                        objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(109))
                    End If
                    '===========================
                    Me.Question1()
                    Me.Question2()
                    Me.Question3()
                    Me.Question4()
                    Me.Question5()
                End If
            End If

            ' Can_Mark grows by the part mark over the part count: 4 marks over 8 parts add 0.5.
            objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)

            '====================
            Me.Dispose()
            '====================
        Catch ex As Exception
            ' The HRESULT of an unreachable Word process. Anything else is rethrown.
            If ex.HResult = &H800706BA Then
                ' Key 81 is shown with the part number in place of @@@.
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)

                ' Items have incorrect formatting
                For intI As Integer = 109 To 114
                    ' IDs 109 to 114 are reported wrong, and Can_Mark is left without this part's
                    ' marks.
                    Me.ReportQuestion(intI, False)
                Next

                Call objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)

            Else
                ' Other errors propagate before Can_Mark and Dispose are reached.
                Throw ex
            End If
        End Try
    End Sub

#Region " Dispose "
    ''' <summary>
    ''' Clears and releases the paragraph list; a repeated call finds Nothing and does nothing.
    ''' </summary>
    Private Sub Dispose()
        If arrParagraphs IsNot Nothing Then
            arrParagraphs.Clear()
            arrParagraphs = Nothing
        End If
    End Sub
#End Region

#Region " Question 1 "
    Private Sub Question1()
        Try

            If Not arrParagraphs Is Nothing Then
                Dim oPar As Microsoft.Office.Interop.Word.Paragraph
                Dim iAlignment As Microsoft.Office.Interop.Word.WdParagraphAlignment
                oPar = arrParagraphs(0)
                iAlignment = oPar.Alignment
                ' 1 is wdAlignParagraphCenter, so only a centred first paragraph earns the mark;
                ' an empty list throws on index 0 and is reported wrong.
                If iAlignment = 1 Then
                    ' Items have correct formatting
                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(110))
                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(110, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(110, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(110, False)
        End Try
    End Sub
#End Region

#Region " Question 2 "
    Private Sub Question2()
        Try

            If Not arrParagraphs Is Nothing Then

                Dim oPar As Microsoft.Office.Interop.Word.Paragraph

                oPar = arrParagraphs(0)
                ' The whole first paragraph must have single underline; any other underline value
                ' is reported wrong.
                If oPar.Range.Font.Underline = Microsoft.Office.Interop.Word.WdUnderline.wdUnderlineSingle Then
                    ' Items have correct formatting
                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(111))
                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(111, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(111, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(111, False)
        End Try
    End Sub
#End Region

#Region " Question 3 "
    Private Sub Question3()
        Try

            If arrParagraphs Is Nothing Then
                Me.ReportQuestion(112, False)
                Exit Sub
            End If

            For Each oPar As Microsoft.Office.Interop.Word.Paragraph In arrParagraphs
                If Not oPar.Range.Text Is Nothing Then
                    ' InStr returns a 1-based position or 0, so any paragraph still holding the
                    ' sentence fails the item. The mark is given only when no paragraph contains
                    ' it, which is also the case for an empty list.
                    If InStr(oPar.Range.Text.Trim, "Still, these professionals are considered integral to the accounting industry,") > 0 Then
                        ' Items have incorrect formatting
                        Me.ReportQuestion(112, False)
                        Exit Sub
                    End If
                End If
            Next

            ' Item has correct formatting
            objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(112))

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(112, False)
        End Try
    End Sub
#End Region

#Region " Question 4 "
    Private Sub Question4()
        Try

            If arrParagraphs Is Nothing Then
                Me.ReportQuestion(113, False)
                Exit Sub
            End If

            For Each oPar As Microsoft.Office.Interop.Word.Paragraph In arrParagraphs
                If Not oPar.Range.Text Is Nothing Then
                    If InStr(oPar.Range.Text.Trim, "Mr. John Smith, director of education at CIMA stated") > 0 Then
                        ' 3 is wdAlignParagraphJustify. A paragraph that contains the sentence but
                        ' has another alignment does not end the search, so a later justified copy
                        ' still earns the mark.
                        If oPar.Alignment = 3 Then
                            ' Items have correct formatting
                            objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(113))
                            Exit Sub
                        End If
                    End If
                End If
            Next

            ' Items have incorrect formatting
            Me.ReportQuestion(113, False)

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(113, False)
        End Try
    End Sub
#End Region

#Region " Question 5 "
    Private Sub Question5()
        Try

            ' The mark is given when the open document's path equals the .txt literal or a file
            ' exists at that path. Or evaluates both sides, so FileExists runs even when the path
            ' already matched.
            If objWordDocument.FullName.ToLower = "c:\valtezo\arab certified accountant.txt" Or FileExists("c:\valtezo\arab certified accountant.txt".ToLower) Then
                ' Items have correct formatting
                objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(114))
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(114, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(114, False)
        End Try
    End Sub
#End Region

End Class
