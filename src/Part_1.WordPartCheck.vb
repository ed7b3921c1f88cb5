' The rest of Part_1: CheckOpen, which finds the candidate's Word document. It also holds
' WordPartCheck, the search that the six Word parts (1, 2, 3, 16, 17, 18) share.
Imports Microsoft.Office.Interop

Partial Public Class Part_1

    ''' <summary>
    ''' Finds the candidate's document among those open in Word and fills arrParagraphs and
    ''' objWordDocument. When it is not open, sub-questions 1 to 6 are reported wrong.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Return WordPartCheck.CheckOpen(Me, 1, 1, 6, "معهد النخيل الدولي للتدريب.docx", bFindDoc, bolErr)
    End Function

End Class

''' <summary>
''' The Word parts' CheckOpen. The candidate opens the part's file in Word and saves it under a
''' new name, so the document is looked for by the name it is to be saved under, then by the
''' names of the part's files (Que_Files). Names are compared ignoring case.
''' </summary>
Friend NotInheritable Class WordPartCheck

    Private Sub New()
    End Sub

    ''' <param name="objPart">The part grading; it reports the sub-questions.</param>
    ''' <param name="intPartID">The part's id, to read its file rows.</param>
    ''' <param name="intFirstID">First of the part's sub-question ids.</param>
    ''' <param name="intLastID">Last of the part's sub-question ids.</param>
    ''' <param name="strSavedName">The file name the candidate is to save the document under.</param>
    ''' <param name="bFindDoc">Set True when the document is found.</param>
    ''' <param name="bolErr">Set True when Word rejected the call, so the caller tries again.</param>
    Friend Shared Function CheckOpen(ByVal objPart As PartsBase, ByVal intPartID As Integer,
                                     ByVal intFirstID As Integer, ByVal intLastID As Integer,
                                     ByVal strSavedName As String,
                                     ByRef bFindDoc As Boolean, ByRef bolErr As Boolean) As Boolean
        bFindDoc = False
        arrParagraphs = Nothing
        Try
            Dim lstNames As New List(Of String)
            lstNames.Add(strSavedName.ToLower)
            Dim adpFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
            For Each drFile As DataRow In adpFiles.GetDataByPartID(intPartID).Rows
                lstNames.Add(CStr(drFile("file_name")).ToLower)
            Next

            ' The first name in the list that an open document carries wins.
            Dim objFound As Word.Document = Nothing
            For Each strName As String In lstNames
                For Each objDoc As Word.Document In objWordApplication.Documents
                    If objDoc.Name.ToLower = strName Then
                        objFound = objDoc
                        Exit For
                    End If
                Next
                If objFound IsNot Nothing Then Exit For
            Next

            If objFound Is Nothing Then
                For intID As Integer = intFirstID To intLastID
                    objPart.ReportQuestion(intID, False)
                Next
                Return False
            End If

            objWordDocument = objFound
            arrParagraphs = New ArrayList
            For Each objPara As Word.Paragraph In objFound.Paragraphs
                arrParagraphs.Add(objPara)
            Next
            bFindDoc = True
            Return True

        Catch ex As Exception
            ' As in the other Office parts, COM failures are told apart by their HRESULT.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                For intID As Integer = intFirstID To intLastID
                    objPart.ReportQuestion(intID, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            ElseIf ex.HResult = &H80010001 Then
                ' The caller tries once more when bolErr is set.
                TorvatecMessage.Show(objGlobalKeys.GetKey(82, TORVATECLanguage.[Nothing]), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
                bolErr = True
                Return False
            Else
                Throw
            End If
        End Try
    End Function

End Class
