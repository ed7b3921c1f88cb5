' Grades the same browser exercise as Part_14 against English targets. It uses the same temp
' database file name and reports under sub-question IDs 195 to 199. StartPart and the five checks
' follow the same flow: each check adds its mark or reports, and exceptions count as misses. After
' the checks, the browser form is disposed rather than closed, before the scaled part mark is
' added to the candidate's total.
Imports System.Data
Imports System.IO
Imports System

Public Class Part_29

    Inherits PartsBase

    Private Question5Value As Boolean

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        Dim strDefault As String = "ar"

        If objGlobalCandidate.CAN_Language = Language.English Then
            strDefault = "en"
        End If

        ' This is the same file name as in Part_14, so both parts grade whatever that temp
        ' database holds.
        strInternetFilePath = Path.GetTempPath & "04000101.accdb"
        strGlobalInternetDNS = strProvider & strInternetFilePath

        frmInternetMain.Show()

    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        MyBase.CorrectPart(intPartID)

        ' Reset so that the += in each check counts only this part.
        objGlobalCandidate.Can_Part_Mark = 0

        Question1()
        Question2()
        Question3()
        Question4()
        Question5()

        ' Dispose releases the form and its resources after grading, since the checks read only
        ' the database.
        frmInternetMain.Dispose()

        ' A part mark of 15 with EXAM_PARTS_NO = 3 raises Can_Mark by 5.
        objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO

    End Sub

    Private Sub Question1()

        Dim blnFlag As Boolean

        Try

            Dim dt As DataTable
            dt = InternetDB.GetAllFavorites()

            For Each drDataRow As DataRow In dt.Rows

                ' The match must be exact, so the same page saved with different letter case or a
                ' trailing slash fails sub-question 195.
                If drDataRow.Item("favURL") = "http://www.examcenter.example/startpage.htm/default_en_true" Then
                    blnFlag = True
                    Exit For
                End If
            Next

            If blnFlag Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(195))
            Else
                ReportQuestion(195)
            End If


        Catch
            ReportQuestion(195)


        End Try

    End Sub

    Private Sub Question2()
        Dim intFlag As Integer

        Try

            ' Any nonzero page ID counts as visited, and zero means the page is absent from the
            ' history.
            intFlag = InternetDB.GetHistoryPageID("prinoza_en_true.htm")

            If intFlag <> 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(196))
            Else
                ReportQuestion(196)
            End If

        Catch ex As Exception
            ReportQuestion(196)

        End Try

    End Sub

    Private Sub Question3()
        Dim intFlag As Integer

        Try

            intFlag = InternetDB.GetHistoryPageID("prinoza-companies_en_true.htm")

            If intFlag <> 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(197))
            Else
                ReportQuestion(197)
            End If

        Catch ex As Exception
            ReportQuestion(197)

        End Try

    End Sub

    Private Sub Question4()

        Try

            ' GetOptions fills objOptions, and the check then needs ShowStatusBar to be False.
            InternetDB.GetOptions()

            If objOptions.ShowStatusBar = False Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(198))
            Else
                ReportQuestion(198)
            End If

        Catch ex As Exception
            ReportQuestion(198)

        End Try

    End Sub

    Private Sub Question5()
        Dim intFlag As Integer

        Try

            ' The result is stored in Question5Value on the success, failure and exception paths.
            intFlag = InternetDB.GetHistoryPageID("zaltelix_en_false.htm")

            If intFlag <> 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(199))
                Question5Value = True
            Else
                ReportQuestion(199)
                Question5Value = False
            End If

        Catch ex As Exception
            ReportQuestion(199)
            Question5Value = False
        End Try

    End Sub

End Class
