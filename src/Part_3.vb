' Marks one Word exam part with sub-question ids 13 to 18, following the same start and correct
' flow as the other parts. StartPart shows Word and loads the part's file rows. CorrectPart zeroes
' the part mark, runs five checks and adds the average share to the candidate's total. The checks
' read the shared arrParagraphs list: the second paragraph's text, a justified paragraph, a
' paragraph's left indent and double line spacing. The last check compares the document's saved
' template path, and each check either adds its sub-question mark or reports it.
Imports Microsoft.Office.Interop

Partial Public Class Part_3
    Inherits PartsBase

#Region "Declarations"
    Dim iRow As DataRow()
    Private bolErr As Boolean = False
    Private bFindDoc As Boolean = False
#End Region

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objWordApplication = New Word.Application
        objWordDocument = New Word.Document

        objWordApplication.Visible = True

        Dim Que_FilesTableAdapter As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtFile As DataTable = Que_FilesTableAdapter.GetDataByPartID(intPartID)
        ' Rows are kept only when file_part_id equals the part id.
        iRow = dtFile.Select("file_part_id = " & intPartID)

        objWordApplication.Activate()
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            Call MyBase.CorrectPart(intPartID)

            ' Cleared first because every check below adds onto it.
            objGlobalCandidate.Can_Part_Mark = 0
            ' ---------------
            If Me.CheckOpen = True Then
                ' Id 13 depends only on bFindDoc and is not reported when the flag is False.
                If bFindDoc Then objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(13))
                Call Question1()
                Call Question2()
                Call Question3()
                Call Question4()
                Call Question5()
            ElseIf bolErr Then
                If Me.CheckOpen = True Then

                    If bFindDoc Then objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(13))
                    Call Question1()
                    Call Question2()
                    Call Question3()
                    Call Question4()
                    Call Question5()

                End If
            End If
            ' --------------- 
            objGlobalCandidate.Can_Mark = objGlobalCandidate.Can_Mark + (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)
            ' The part mark was just divided by EXAM_PARTS_NO and added to Can_Mark; here the
            ' paragraph list is released.
            Dispose()
            ' ---------------

        Catch ex As Exception

            ' Handles one COM error code by warning, reporting ids 13 to 18 and logging; any other
            ' exception is rethrown.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                ' ---------------
                For n = 13 To 18
                    Call ReportQuestion(n)
                Next
                ' ---------------
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If

        End Try

    End Sub

    Private Sub Dispose()
        If Not arrParagraphs Is Nothing Then
            arrParagraphs.Clear()
            arrParagraphs = Nothing
        End If
    End Sub

    Private Sub Question1()
        Try
            If arrParagraphs Is Nothing Then 'Report an error
                Call ReportQuestion(14)
                Exit Sub
            End If

            ' Requires at least two paragraphs so that index 1, the second paragraph, exists.
            If arrParagraphs.Count >= 2 Then
                Dim objPara As Word.Paragraph = arrParagraphs(1)

                ' The trimmed paragraph must begin with this exact text, matched case-sensitively
                ' and culture-aware.
                If objPara.Range.Text.Trim.StartsWith("إنشاء مجلس أعمال أفرو آسيوي، تشكيل مجلس حكماء من إفريقيا وآسيا") Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(14))

                Else
                    Call ReportQuestion(14)
                End If
            Else
                Call ReportQuestion(14)
            End If

        Catch ex As Exception
            Call ReportQuestion(14)
        End Try
    End Sub

    Private Sub Question2()

        Try
            If arrParagraphs Is Nothing Then  'Report an error
                Call ReportQuestion(15)
                Exit Sub
            End If

            ' The first paragraph that starts with the text and has Alignment 3, which is
            ' justified, scores; mismatched alignment keeps the scan going.
            For Each objPara As Word.Paragraph In arrParagraphs
                If Not objPara Is Nothing Then
                    If objPara.Range.Text.Trim.StartsWith("احتضنت القاهرة") Then
                        If objPara.Alignment = 3 Then

                            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(15))
                            Exit Sub

                        End If
                    End If
                End If
            Next

            Call ReportQuestion(15)

        Catch ex As Exception
            Call ReportQuestion(15)
        End Try

    End Sub

    Private Sub Question3()
        'Checks for the 'establishment of....' paragraph

        Try
            If arrParagraphs Is Nothing Then 'Report an error
                Call ReportQuestion(16)
                Exit Sub
            End If

            For Each objPara As Word.Paragraph In arrParagraphs
                If Not objPara Is Nothing Then
                    If objPara.Range.Text.Trim.StartsWith("إنشاء مجلس أعمال أفرو آسيوي") Then
                        ' The indent is in points and rounded half-to-even, so values from 27.5 to
                        ' 28.5 pass; for example, 28.4 becomes 28.
                        If Math.Round(objPara.LeftIndent) = 28 Then

                            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(16))
                            Exit Sub

                        End If
                    End If
                End If
            Next

            Call ReportQuestion(16)

        Catch ex As Exception
            Call ReportQuestion(16)
        End Try
    End Sub

    Private Sub Question4()

        Try
            If arrParagraphs Is Nothing Then 'Report an error
                Call ReportQuestion(17)
                Exit Sub
            End If

            For Each objPara As Word.Paragraph In arrParagraphs
                If Not objPara Is Nothing Then
                    If objPara.Range.Text.Trim.StartsWith("وأعرب الوزير طارق كامل") Then
                        ' Only a LineSpacingRule of 2, which is double spacing, scores.
                        If objPara.LineSpacingRule = 2 Then

                            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(17))
                            Exit Sub

                        End If
                    End If
                End If
            Next

            ' Reached when no paragraph had both the text and the spacing.
            Call ReportQuestion(17)

        Catch ex As Exception
            Call ReportQuestion(17)
        End Try
    End Sub

    Private Sub Question5()
        Try

            ' ToLower only affects the Latin parts of the path, such as the drive letter and the
            ' extension, so the folder and file name must match as written.
            If objWordDocument.FullName.ToLower = "c:\كامبردج\مجتمع المعرفة.dotx" Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(18))
            Else
                Call ReportQuestion(18)
            End If

        Catch ex As Exception
            ' A failure reading FullName is reported as not met.
            Call ReportQuestion(18)
        End Try
    End Sub

End Class
