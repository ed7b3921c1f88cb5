' The rest of Part_2: CheckOpen, which finds the candidate's Word document (see WordPartCheck in
' Part_1.WordPartCheck.vb).

Partial Public Class Part_2

    ''' <summary>
    ''' Finds the candidate's document among those open in Word and fills arrParagraphs and
    ''' objWordDocument. When it is not open, sub-questions 7 to 12 are reported wrong.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Return WordPartCheck.CheckOpen(Me, 2, 7, 12, "محاسب عربي معتمد.txt", bFindDoc, bolErr)
    End Function

End Class
