' Marks one Word exam part, reusing the flow of the other parts with sub-question ids 7 to 12.
' After CorrectPart resets the part mark, the checks look at the first paragraph's alignment and
' underline, check that one sentence is gone, and check another paragraph's alignment. A final
' check looks for a saved text file. Every check adds to or reports against
' objGlobalCandidate.Can_Part_Mark and reads the shared arrParagraphs list, which Dispose clears
' once the part total has been added to the overall mark.
Imports Microsoft.Office.Interop

Partial Public Class Part_2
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
        ' The filter is built by concatenating the numeric part id.
        iRow = dtFile.Select("file_part_id = " & intPartID)

        objWordApplication.Activate()
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            Call MyBase.CorrectPart(intPartID)

            ' Zeroed so that the checks below start from a clean part total.
            objGlobalCandidate.Can_Part_Mark = 0
            ' ---------------
            If Me.CheckOpen = True Then
                ' Id 7 is awarded only when bFindDoc is set and is never reported here.
                If bFindDoc Then objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(7))
                Call Question1()
                Call Question2()
                Call Question3()
                Call Question4()
                Call Question5()
            ElseIf bolErr Then
                If Me.CheckOpen = True Then

                    If bFindDoc Then objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(7))
                    Call Question1()
                    Call Question2()
                    Call Question3()
                    Call Question4()
                    Call Question5()

                End If
            End If
            ' --------------- 
            objGlobalCandidate.Can_Mark = objGlobalCandidate.Can_Mark + (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)
            ' Runs after the part mark has been averaged over EXAM_PARTS_NO into Can_Mark.
            Dispose()
            ' ---------------

        Catch ex As Exception

            ' On this error code all sub-questions 7 to 12 are reported and the exception is
            ' logged; other exceptions are rethrown.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)
                ' ---------------
                For n = 7 To 12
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
                Call ReportQuestion(8)
                Exit Sub
            End If

            Dim objPara As Word.Paragraph

            ' There is no Count check, so an empty list throws, and the Catch reports sub-question
            ' 8.
            objPara = arrParagraphs(0)

            ' A value of 1 is centred alignment in Word's values.
            If objPara.Alignment = 1 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(8))
            Else
                Call ReportQuestion(8)
            End If
        Catch ex As Exception
            Call ReportQuestion(8)
        End Try

    End Sub

    Private Sub Question2()

        Try

            If arrParagraphs Is Nothing Then
                Call ReportQuestion(9)
                Exit Sub
            End If

            Dim objPara As Word.Paragraph = arrParagraphs(0)
            ' A value of 1 is single underline; a paragraph that is only partly underlined does
            ' not give 1, so it fails.
            If objPara.Range.Font.Underline = 1 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(9))
            Else
                Call ReportQuestion(9)
            End If

        Catch ex As Exception
            Call ReportQuestion(9)
        End Try

    End Sub

    ''' <summary>
    ''' This check is inverted: the mark is given only when no paragraph contains the sentence, so a
    ''' Nothing list is reported but an empty list earns the mark.
    ''' </summary>
    Private Sub Question3()

        Try

            If arrParagraphs Is Nothing Then 'Report an error
                Call ReportQuestion(10)
                Exit Sub
            End If
            For Each objPara As Word.Paragraph In arrParagraphs
                ' Paragraphs with no text are skipped rather than trimmed.
                If objPara.Range.Text Is Nothing Then

                ElseIf InStr(objPara.Range.Text.Trim, "وأضاف بأن المؤهل الجديد") > 0 Then
                    Call ReportQuestion(10)
                    Exit Sub
                End If
            Next
            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(10))

        Catch ex As Exception
            Call ReportQuestion(10)
        End Try

    End Sub

    Private Sub Question4()

        Try

            If arrParagraphs Is Nothing Then 'Report an error
                Call ReportQuestion(11)
                Exit Sub
            End If

            For Each objPara As Word.Paragraph In arrParagraphs
                If objPara.Range.Text Is Nothing Then

                ElseIf InStr(objPara.Range.Text.Trim, "بينما قال السيد كريم فؤاد") > 0 Then
                    ' Alignment 3 is justified; a containing paragraph with other alignment lets
                    ' the scan go on to later paragraphs.
                    If objPara.Alignment = 3 Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(11))
                        Exit Sub
                    End If
                End If
            Next
            ' Reached when no containing paragraph was justified.
            Call ReportQuestion(11)


        Catch ex As Exception
            Call ReportQuestion(11)
        End Try

    End Sub

    Private Sub Question5()

        Try
            ' Or evaluates both sides. The check passes when the open document's exact path,
            ' compared case-sensitively, matches, or when FileExists reports the file at that
            ' path, whatever document is open.
            If objWordDocument.FullName = "c:\كامبردج\محاسب عربي معتمد.txt" Or FileExists("c:\كامبردج\محاسب عربي معتمد.txt") Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(12))
            Else
                Call ReportQuestion(12)
            End If

        Catch ex As Exception
            Call ReportQuestion(12)
        End Try

    End Sub

End Class
