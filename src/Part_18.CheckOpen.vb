' The rest of Part_18: CheckOpen, which finds the candidate's Word document (see WordPartCheck in
' Part_1.WordPartCheck.vb).

Partial Public Class Part_18

    ''' <summary>
    ''' Finds the candidate's document among those open in Word and fills arrParagraphs and
    ''' objWordDocument. When it is not open, sub-questions 115 to 120 are reported wrong.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Return WordPartCheck.CheckOpen(Me, 18, 115, 120, "Knowledge Society.dotx", bFindDoc, bolErr)
    End Function

End Class
