' Provides the shared marking support that individual exam parts inherit. CorrectPart must run
' first, because it loads the sub-question rows for the part into a private table.
' GetSubQuestionMark and ReportQuestion both look up sub-question ids in that table. Every result
' is appended as a row to the global question report table.
Imports System.Data.SqlClient

Public Class PartsBase

    ''' <summary>
    ''' Holds the sub-questions of the part being corrected; this stays Nothing until CorrectPart
    ''' has run.
    ''' </summary>
    Private tblSubQuestion As DataTable
    Private intPartID As Integer
    Public Overridable Sub StartPart(ByVal intTempPartID As Integer)
        'This method will be overrided and implement based on individual Parts change
    End Sub

    Public Overridable Sub CorrectPart(ByVal intTempPartID As Integer)
        'This method will be overrided and implement based on individual Parts change
        intPartID = intTempPartID


        Dim tblQuestions As New dsDataQueriesTableAdapters.Que_QuestionsTableAdapter
        Dim tblSubQuestions As New dsDataQueriesTableAdapters.Que_Sub_QuestionTableAdapter

        ' Clone copies only the structure, so the table starts empty and receives just this part's
        ' sub-questions through the merges below.
        tblSubQuestion = tblSubQuestions.GetData().Clone()

        Dim tblQuestion As DataTable = tblQuestions.GetDataByPart(intTempPartID)

        For Each drQuestion As DataRow In tblQuestion.Rows
            Dim tblSubQuestionLocal As DataTable = tblSubQuestions.GetDataByQuestion(CInt(drQuestion("que_id")))
            tblSubQuestion.Merge(tblSubQuestionLocal)
        Next
    End Sub

    ''' <summary>
    ''' Returns the stored mark for the sub-question, and as a side effect records it as answered
    ''' correctly; an unknown id returns 0 and records nothing.
    ''' </summary>
    Public Overridable Function GetSubQuestionMark(ByVal intSubQuestionID As Integer) As Double
        'This method will be overrided and implement based on individual Parts change
        Dim drSubQuestion() As DataRow = tblSubQuestion.Select("subq_id = " & intSubQuestionID)

        If drSubQuestion.Length > 0 Then
            ReportQuestion(intSubQuestionID, True)
            Return drSubQuestion(0)("subq_mark")
        Else
            Return 0
        End If
        
    End Function

    ''' <summary>
    ''' Appends one report row for the sub-question, with its question id, part id and answer flag.
    ''' </summary>
    Public Overridable Sub ReportQuestion(ByVal intSubQuestionID As Integer, Optional ByVal QuestionValue As Boolean = False)
        'This method will be overrided and implement based on individual Parts change
        Dim drSubQuestion() As DataRow = tblSubQuestion.Select("subq_id = " & intSubQuestionID)
        Dim objCompressor As New TextCompressor()
        Dim drGlobalQuestionReport As DataRow
        drGlobalQuestionReport = tblGlobalQuestionReport.NewRow()

        If drSubQuestion.Length > 0 Then
            drGlobalQuestionReport("rep_sub_ques_id") = drSubQuestion(0)("subq_id")
            drGlobalQuestionReport("rep_answer") = QuestionValue

            ' For a wrong answer, the stored error description is decompressed into RTF, and a
            ' RichTextBox converts it to plain text for the report.
            If QuestionValue = False Then
                Using rtbAcrobatSelection As New RichTextBox()
                    rtbAcrobatSelection.Rtf = objCompressor.DecompressText(drSubQuestion(0)("subq_error_description"), drSubQuestion(0)("subq_meta_question"))
                    drGlobalQuestionReport("rep_ques_report") = rtbAcrobatSelection.Text
                End Using
            Else
                drGlobalQuestionReport("rep_ques_report") = " "
            End If

           
            drGlobalQuestionReport("rep_part_id") = intPartID
            drGlobalQuestionReport("rep_part_number") = ""
            drGlobalQuestionReport("rep_ques_id") = drSubQuestion(0)("subq_que_id")
            tblGlobalQuestionReport.Rows.Add(drGlobalQuestionReport)
        Else
            ' An id that is not among this part's sub-questions still produces a row, marked with
            ' "Error" in the report, part-number and question fields.
            drGlobalQuestionReport("rep_sub_ques_id") = intSubQuestionID
            drGlobalQuestionReport("rep_answer") = intSubQuestionID
            drGlobalQuestionReport("rep_ques_report") = "Error"
            drGlobalQuestionReport("rep_part_id") = intPartID
            drGlobalQuestionReport("rep_part_number") = "Error"
            drGlobalQuestionReport("rep_ques_id") = "Error"
            tblGlobalQuestionReport.Rows.Add(drGlobalQuestionReport)
        End If
    End Sub
End Class
