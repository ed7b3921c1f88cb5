' The rest of Part_3: CheckOpen, which finds the candidate's Word document (see WordPartCheck in
' Part_1.WordPartCheck.vb).

Partial Public Class Part_3

    ''' <summary>
    ''' Finds the candidate's document among those open in Word and fills arrParagraphs and
    ''' objWordDocument. When it is not open, sub-questions 13 to 18 are reported wrong.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Return WordPartCheck.CheckOpen(Me, 3, 13, 18, "مجتمع المعرفة.dotx", bFindDoc, bolErr)
    End Function

End Class
