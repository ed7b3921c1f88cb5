' Grades one Word task by inspecting the candidate's document and adding sub-question marks to the
' candidate's part mark. StartPart opens a visible Word instance and loads the file rows stored
' for the part. CorrectPart later zeroes the part mark and gates the checks on CheckOpen. It then
' runs Question1 to Question5 in order; each reads the inherited paragraph list arrParagraphs and
' either adds its mark or reports its sub-question as wrong. Sub-question IDs 1 to 6 belong to
' this part: 1 for finding the document and 2 to 6 for the five checks.
Imports Microsoft.Office.Interop.Word

Partial Public Class Part_1
    Inherits JalriRix.PartsBase
    ''' <summary>
    ''' Rows of the file table whose file_part_id equals the part ID, filled by StartPart.
    ''' </summary>
    Dim iRow() As DataRow
    '=======================
    Dim bolErr As Boolean = False
    ''' <summary>
    ''' bFindDoc decides whether sub-question 1 is awarded; bolErr, above, decides whether
    ''' CorrectPart asks CheckOpen a second time after a first False.
    ''' </summary>
    Dim bFindDoc As Boolean = False
    '=======================

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        ' Any failure while starting Word or loading the rows is rethrown, so the caller learns
        ' that the part could not start.
        Try
            objWordApplication = New Microsoft.Office.Interop.Word.Application
            objWordDocument = New Microsoft.Office.Interop.Word.Document

            objWordApplication.Visible = True

            Dim tadData As New JalriRix.dsDataQueriesTableAdapters.Que_FilesTableAdapter
            Dim tblData As DataTable = tadData.GetDataByPartID(intPartID)

            ' intPartID is an Integer, so the filter is a plain numeric comparison such as
            ' file_part_id = 7, applied on top of the rows the query returned for the same ID.
            iRow = tblData.Select("file_part_id = " & intPartID)

            objWordApplication.Activate()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        ' The base CorrectPart runs first, then the part mark is zeroed so that nothing from an
        ' earlier part is counted here.
        Try
            MyBase.CorrectPart(intPartID)
            '=================
            objGlobalCandidate.Can_Part_Mark = 0
            '=================
            If CheckOpen() = True Then
                '===========================
                If bFindDoc = True Then
                    ' GetSubQuestionMark's result goes through CInt, which rounds half to even, so
                    ' a mark of 2.5 adds 2 and 3.5 adds 4.
                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(1))
                End If
                '===========================
                Me.Question1()
                ' Each check catches its own errors and reports only its own sub-question, so a
                ' failed or throwing check never stops the ones after it.
                Me.Question2()
                Me.Question3()
                Me.Question4()
                Me.Question5()
            ElseIf bolErr = True Then
                ' CheckOpen is tried again only when bolErr is set; if it is False both times, no
                ' check runs and the part mark stays 0.
                If CheckOpen() = True Then
                    '===========================
                    If bFindDoc = True Then
                        objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(1))
                    End If
                    '===========================
                    Me.Question1()
                    Me.Question2()
                    Me.Question3()
                    Me.Question4()
                    Me.Question5()
                End If
            End If
            ' Adds this part's share of the total: the part mark divided by the exam's part count.
            ' For example, a part mark of 6 in a 4-part exam gives 1.5, and a part where no check
            ' ran adds 0.
            objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)
            '====================
            Me.Dispose()
            '====================
        Catch ex As Exception
            ' Matched on the HRESULT, which is raised when the Word process no longer answers. Any
            ' other error is rethrown below.
            If ex.HResult = &H800706BA Then
                ' The text of key 81 has its @@@ placeholder replaced by the part number before it
                ' is shown.
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)

                ' Items have incorrect formatting
                For intI As Integer = 1 To 6
                    ' All six sub-questions of this part are reported wrong, including any already
                    ' awarded. The exception skipped the Can_Mark line, so the part mark gathered
                    ' so far never reaches the candidate's total.
                    Me.ReportQuestion(intI, False)
                Next

                ' The exception is logged and not rethrown, so the caller carries on after this
                ' part.
                Call objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)

            Else
                ' Any other error propagates with Can_Mark not updated and Dispose not run.
                Throw ex
            End If
        End Try
    End Sub

#Region " Dispose "
    ''' <summary>
    ''' Clears and releases the inherited paragraph list so this part's paragraphs are not left in
    ''' it; the null check makes a second call do nothing.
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
            ' The whole condition is true exactly when the first paragraph is centred, since (A
            ' And B) Or A equals A. And does not short-circuit, so the document-wide term is still
            ' read, and an exception there, or from a null or empty list, lands in the catch as a
            ' wrong answer.
            If (arrParagraphs(0).Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphCenter And objWordDocument.Paragraphs.Alignment = 9999999) Or arrParagraphs(0).Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphCenter Then

                ' Items have correct formatting
                objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(2))

            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(2, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(2, False)
        End Try
    End Sub
#End Region

#Region " Question 2 "
    Private Sub Question2()
        Try

            If Not arrParagraphs Is Nothing Then
                Dim oPar As Microsoft.Office.Interop.Word.Paragraph
                ' The last paragraph is used. An empty list gives index -1, which throws and is
                ' reported wrong by the catch.
                oPar = arrParagraphs(arrParagraphs.Count - 1)

                If Not oPar.Range.Text Is Nothing Then
                    ' Trim removes leading spaces and the trailing paragraph mark, so only the
                    ' start of the text must match the expected literal; the comparison is
                    ' case-sensitive.
                    If oPar.Range.Text.Trim.StartsWith("كاللغة الانجليزية والعربية والفرنسية والألمانية والايطالية.") Then
                        ' Items have correct formatting
                        objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(3))
                    Else
                        ' Items have incorrect formatting
                        Me.ReportQuestion(3, False)
                    End If
                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(3, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(3, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(3, False)
        End Try
    End Sub
#End Region

#Region " Question 3 "
    Private Sub Question3()
        Try

            If Not arrParagraphs Is Nothing Then

                Dim oPar As Microsoft.Office.Interop.Word.Paragraph

                ' Indexes 0 to 5 are read below, so at least six paragraphs are required; a
                ' five-paragraph document fails here rather than through an index error.
                If arrParagraphs.Count >= 6 Then

                    oPar = arrParagraphs(0)

                    If Not oPar.Range.Text Is Nothing Then

                        ' This text is not trimmed, so a space before the heading makes the match
                        ' fail.
                        If (oPar.Range.Text.StartsWith("معهد النخيل للتدريب")) Then

                            Dim bolCheck As Boolean = False
                            Dim ParCount As Integer
                            Dim strBlankParText As String
                            bolCheck = True
                            ' Paragraphs 1 to 4 must each pass CheckEmptyParagraphs. The loop
                            ' stops at the first that does not, leaving bolCheck False; for
                            ' example, text in paragraph 3 ends the loop there.
                            For ParCount = 1 To 4

                                strBlankParText = arrParagraphs(ParCount).Range.Text

                                bolCheck = CheckEmptyParagraphs(strBlankParText)

                                If bolCheck = False Then Exit For
                            Next
                            If bolCheck = True Then

                                oPar = arrParagraphs(5)
                                ' Paragraph 5 must begin with the body literal. Exit Sub skips the
                                ' failure report below, which every other path through this block
                                ' reaches.
                                If oPar.Range.Text.StartsWith("تأسس معهد النخيل للتدريب،") Then
                                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(4))
                                    Exit Sub
                                End If
                            End If
                            ' Items have incorrect formatting
                            Me.ReportQuestion(4, False)
                        Else
                            ' Items have incorrect formatting
                            Me.ReportQuestion(4, False)
                        End If
                    Else
                        ' Items have incorrect formatting
                        Me.ReportQuestion(4, False)
                    End If
                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(4, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(4, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(4, False)
        End Try
    End Sub
#End Region

#Region " Question 4 "
    Private Sub Question4()
        Try

            If Not arrParagraphs Is Nothing Then

                Dim oPar As Microsoft.Office.Interop.Word.Paragraph

                oPar = arrParagraphs(arrParagraphs.Count - 1)
                ' Only the last paragraph's font shadow is read, and it must compare equal to
                ' True; any other value is reported wrong.
                If oPar.Range.Font.Shadow = True Then

                    ' Items have correct formatting
                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(5))

                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(5, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(5, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(5, False)
        End Try
    End Sub
#End Region

#Region " Question 5 "
    Private Sub Question5()
        Try

            ' The full path is lowercased before the comparison, so only letter case may differ;
            ' another folder, file name or extension fails.
            If objWordDocument.FullName.ToLower = "c:\كامبردج\معهد النخيل الدولي للتدريب.docx" Then
                ' Items have correct formatting
                objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(6))
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(6, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(6, False)
        End Try
    End Sub
#End Region

End Class
