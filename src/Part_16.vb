' Grades a Word task in English, working the same way as the other parts but with sub-question IDs
' 103 to 108. StartPart launches a visible Word instance and selects the stored file rows for the
' part ID. CorrectPart resets the part mark and, if CheckOpen allows, awards 103 for a found
' document. It then runs five checks on the inherited paragraph list and the document's path. Each
' check either adds its mark or reports its own ID as wrong, and the result is folded into the
' candidate's total before the paragraph list is dropped.
Imports Microsoft.Office.Interop.Word

Partial Public Class Part_16
    Inherits JalriRix.PartsBase
    ''' <summary>
    ''' Rows from the file table matching this part's ID, kept by StartPart.
    ''' </summary>
    Dim iRow() As DataRow
    '=====================
    Dim bolErr As Boolean = False
    ''' <summary>
    ''' bFindDoc controls the mark for sub-question 103; bolErr, above, allows a second CheckOpen
    ''' attempt in CorrectPart.
    ''' </summary>
    Dim bFindDoc As Boolean = False
    '=====================
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        ' Creates Word and its document object, makes Word visible, loads the part's rows, and
        ' activates Word last; errors are rethrown to the caller.
        Try
            objWordApplication = New Microsoft.Office.Interop.Word.Application
            objWordDocument = New Microsoft.Office.Interop.Word.Document

            objWordApplication.Visible = True

            Dim tadData As New JalriRix.dsDataQueriesTableAdapters.Que_FilesTableAdapter
            Dim tblData As DataTable = tadData.GetDataByPartID(intPartID)

            ' Because intPartID is an Integer, the filter string is numeric, for example
            ' file_part_id = 12.
            iRow = tblData.Select("file_part_id = " & intPartID)

            objWordApplication.Activate()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        ' The part mark is zeroed after the base CorrectPart so the checks start from 0 for this
        ' part.
        Try
            MyBase.CorrectPart(intPartID)
            '=================
            objGlobalCandidate.Can_Part_Mark = 0
            '=================
            If CheckOpen() = True Then
                '===========================
                If bFindDoc = True Then
                    ' CInt rounds the returned mark half to even before it is added, for example
                    ' 1.5 becomes 2.
                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(103))
                End If
                '===========================
                Me.Question1()
                ' The five checks run in fixed order and each handles its own exception, so one
                ' failing check does not skip the rest.
                Me.Question2()
                Me.Question3()
                Me.Question4()
                Me.Question5()
            ElseIf bolErr = True Then
                ' The second CheckOpen call happens only when bolErr is set; a second False leaves
                ' the part mark at 0.
                If CheckOpen() = True Then
                    '===========================
                    If bFindDoc = True Then
                        objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(103))
                    End If
                    '===========================
                    Me.Question1()
                    Me.Question2()
                    Me.Question3()
                    Me.Question4()
                    Me.Question5()
                End If
            End If

            ' The part mark is divided by the number of exam parts: 5 marks in a 10-part exam add
            ' 0.5 to Can_Mark.
            objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)

            '====================
            Me.Dispose()
            '====================
        Catch ex As Exception
            ' Only this HRESULT is handled here; every other exception is rethrown below.
            If ex.HResult = &H800706BA Then
                ' Message key 81 is shown with @@@ replaced by the part number.
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)

                ' Items have incorrect formatting
                For intI As Integer = 103 To 108
                    ' IDs 103 to 108 are all reported wrong. Can_Mark is not updated on this path,
                    ' so marks already added to the part mark are not counted.
                    Me.ReportQuestion(intI, False)
                Next

                ' After logging, the exception is swallowed and CorrectPart returns normally.
                Call objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)

            Else
                ' Rethrown errors leave Can_Mark unchanged and the paragraph list not cleared.
                Throw ex
            End If
        End Try
    End Sub

#Region " Dispose "
    ''' <summary>
    ''' Empties and drops the inherited paragraph list; it does nothing when the list is already
    ''' Nothing.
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

            ' The condition holds exactly when the first paragraph is centred, because (A And B)
            ' Or A equals A. The document-wide alignment is still evaluated, and a throw there or
            ' from a missing list is reported wrong.
            If (arrParagraphs(0).Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphCenter And objWordDocument.Paragraphs.Alignment = 9999999) Or arrParagraphs(0).Alignment = Microsoft.Office.Interop.Word.WdParagraphAlignment.wdAlignParagraphCenter Then

                ' Items have correct formatting
                objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(104))

            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(104, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(104, False)
        End Try
    End Sub
#End Region

#Region " Question 2 "
    Private Sub Question2()
        Try

            If Not arrParagraphs Is Nothing Then
                Dim oPar As Microsoft.Office.Interop.Word.Paragraph
                ' The final paragraph is checked; with no paragraphs the index is -1 and the catch
                ' reports 105.
                oPar = arrParagraphs(arrParagraphs.Count - 1)

                If Not oPar.Range.Text Is Nothing Then
                    ' After Trim removes surrounding whitespace and the paragraph mark, the text
                    ' must begin with the sentence literal, matched case-sensitively.
                    If oPar.Range.Text.Trim.StartsWith("Such as English, Arabic, French, German and Italian") Then
                        ' Items have correct formatting
                        objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(105))
                    Else
                        ' Items have incorrect formatting
                        Me.ReportQuestion(105, False)
                    End If
                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(105, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(105, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(105, False)
        End Try
    End Sub
#End Region

#Region " Question 3 "
    Private Sub Question3()
        Try

            ' A missing list is reported and the method returns at once instead of relying on an
            ' exception.
            If arrParagraphs Is Nothing Then
                Me.ReportQuestion(106, False)
                Exit Sub
            End If

            ' Six paragraphs are the minimum because indexes 0 through 5 are read.
            If arrParagraphs.Count >= 6 Then
                Dim oPar As Microsoft.Office.Interop.Word.Paragraph
                oPar = arrParagraphs(0)

                If Not oPar.Range.Text Is Nothing Then
                    ' The heading is compared untrimmed, so leading whitespace fails it.
                    If oPar.Range.Text.StartsWith("Palm Grove Training Institute (PGTI)") Then

                        Dim bolCheck As Boolean = False
                        Dim ParCount As Integer
                        Dim strBlankParText As String
                        bolCheck = True
                        ' Paragraphs 1 to 4 must all pass CheckEmptyParagraphs; the first failure
                        ' exits the loop with bolCheck False.
                        For ParCount = 1 To 4

                            strBlankParText = arrParagraphs(ParCount).Range.Text

                            bolCheck = CheckEmptyParagraphs(strBlankParText)

                            If bolCheck = False Then Exit For
                        Next
                        If bolCheck = True Then

                            oPar = arrParagraphs(5)
                            ' Paragraph 5 must start with the body literal; on success Exit Sub
                            ' skips the failure report that every other path reaches.
                            If oPar.Range.Text.StartsWith("Palm Grove Training Institute (PGTI), is one of the many academies at") Then
                                objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(106))
                                Exit Sub
                            End If
                        End If
                        ' Items have incorrect formatting
                        Me.ReportQuestion(106, False)
                    Else
                        ' Items have incorrect formatting
                        Me.ReportQuestion(106, False)
                    End If
                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(106, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(106, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(106, False)
        End Try
    End Sub
#End Region

#Region " Question 4 "
    Private Sub Question4()
        Try

            If Not arrParagraphs Is Nothing Then
                Dim oPar As Microsoft.Office.Interop.Word.Paragraph
                oPar = arrParagraphs(arrParagraphs.Count - 1)

                ' The last paragraph's font shadow must compare equal to True for the mark.
                If oPar.Range.Font.Shadow = True Then
                    ' Items have correct formatting
                    objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(107))
                Else
                    ' Items have incorrect formatting
                    Me.ReportQuestion(107, False)
                End If
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(107, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(107, False)
        End Try
    End Sub
#End Region

#Region " Question 5 "
    Private Sub Question5()
        Try

            ' The lowercased full path must equal the literal exactly, so only letter case may
            ' vary.
            If objWordDocument.FullName.ToLower = "c:\valtezo\palm grove training institute for all subjects.docx" Then
                ' Items have correct formatting
                objGlobalCandidate.Can_Part_Mark += CInt(Me.GetSubQuestionMark(108))
            Else
                ' Items have incorrect formatting
                Me.ReportQuestion(108, False)
            End If

        Catch ex As Exception
            ' Items have incorrect formatting
            Me.ReportQuestion(108, False)
        End Try
    End Sub
#End Region

End Class
