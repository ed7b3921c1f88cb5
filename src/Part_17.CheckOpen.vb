' The rest of Part_17: CheckOpen, which finds the candidate's Word document (see WordPartCheck in
' Part_1.WordPartCheck.vb).

Partial Public Class Part_17

    ''' <summary>
    ''' Finds the candidate's document among those open in Word and fills arrParagraphs and
    ''' objWordDocument. When it is not open, sub-questions 109 to 114 are reported wrong.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Return WordPartCheck.CheckOpen(Me, 17, 109, 114, "Arab Certified Accountant.txt", bFindDoc, bolErr)
    End Function

End Class
