' The rest of Part_16: CheckOpen, which finds the candidate's Word document (see WordPartCheck in
' Part_1.WordPartCheck.vb).

Partial Public Class Part_16

    ''' <summary>
    ''' Finds the candidate's document among those open in Word and fills arrParagraphs and
    ''' objWordDocument. When it is not open, sub-questions 103 to 108 are reported wrong.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Return WordPartCheck.CheckOpen(Me, 16, 103, 108, "Palm Grove Training Institute for all subjects.docx", bFindDoc, bolErr)
    End Function

End Class
