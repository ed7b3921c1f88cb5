' Sets up a web-browser exercise and later grades it from the database the browser writes to.
' StartPart builds a connection string to a file in the temp folder and shows the browser form.
' CorrectPart resets the part mark and runs five checks in a fixed order, reading favorites,
' history and options back from that database. Each check either adds its sub-question mark or
' calls ReportQuestion, and any exception counts as a miss. The part mark is then scaled by the
' number of exam parts and added to the candidate's total.
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.IO
Imports System
Imports Ionic.Utils.Zip

Public Class Part_14

    Inherits PartsBase

    Private Question5Value As Boolean

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        Dim strDefault As String = "ar"

        If objGlobalCandidate.CAN_Language = Language.English Then
            strDefault = "en"
        End If

        ' The connection string is the provider prefix plus this temp path, so the browser form
        ' and the grading checks read and write the same database file.
        strInternetFilePath = Path.GetTempPath & "04000101.accdb"
        strGlobalInternetDNS = strProvider & strInternetFilePath

        frmInternetMain.Show()
    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        MyBase.CorrectPart(intPartID)

        ' The mark is reset before grading because each check adds to it with +=, so a mark left
        ' over from an earlier part would otherwise be counted again.
        objGlobalCandidate.Can_Part_Mark = 0

        Question1()
        Question2()
        Question3()
        Question4()
        Question5()

        frmInternetMain.Close()

        ' The part mark is spread evenly over the exam. For example, a part mark of 10 with
        ' EXAM_PARTS_NO = 5 adds 2 to Can_Mark.
        objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO

    End Sub

    ''' <summary>
    ''' Passes when any saved favorite has exactly the expected URL. The loop stops at the first
    ''' match, and an empty favorites table leaves blnFlag False, so sub-question 92 is reported.
    ''' </summary>
    Private Sub Question1()
        Dim blnFlag As Boolean

        Try


            Dim dt As DataTable
            dt = InternetDB.GetAllFavorites()

            For Each drDataRow As DataRow In dt.Rows

                If drDataRow.Item("favURL") = "http://www.examcenter.example/startpage.htm/default_ar_true" Then
                    blnFlag = True
                    Exit For
                End If
            Next

            If blnFlag Then
                ' CInt rounds the sub-question mark to a whole number before it is added to the
                ' part mark.
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(92))
            Else
                ReportQuestion(92)
            End If


        Catch
            ReportQuestion(92)


        End Try

    End Sub

    ''' <summary>
    ''' GetHistoryPageID is read as found when it returns a nonzero ID, and a zero ID means the page
    ''' is not in the history.
    ''' </summary>
    Private Sub Question2()
        Dim intFlag As Integer

        Try

            intFlag = InternetDB.GetHistoryPageID("prinoza_ar_true.htm")

            If intFlag <> 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(93))
            Else
                ReportQuestion(93)
            End If

        Catch ex As Exception
            ReportQuestion(93)

        End Try

    End Sub

    Private Sub Question3()
        Dim intFlag As Integer

        Try

            intFlag = InternetDB.GetHistoryPageID("prinoza-companies_ar_true.htm")

            If intFlag <> 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(94))
            Else
                ReportQuestion(94)
            End If

        Catch ex As Exception
            ReportQuestion(94)

        End Try

    End Sub

    ''' <summary>
    ''' GetOptions is called only for its effect of filling objOptions. The check passes only when
    ''' the status bar has been turned off.
    ''' </summary>
    Private Sub Question4()

        Try

            InternetDB.GetOptions()

            If objOptions.ShowStatusBar = False Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(95))
            Else
                ReportQuestion(95)
            End If

        Catch ex As Exception
            ReportQuestion(95)

        End Try

    End Sub

    ''' <summary>
    ''' Same history test as Question2. The outcome is also kept in Question5Value on every path,
    ''' including the exception path.
    ''' </summary>
    Private Sub Question5()
        Dim intFlag As Integer

        Try

            intFlag = InternetDB.GetHistoryPageID("zaltelix_ar_false.htm")


            If intFlag <> 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(96))
                Question5Value = True
            Else
                ReportQuestion(96)
                Question5Value = False
            End If

        Catch ex As Exception
            ReportQuestion(96)
            Question5Value = False

        End Try

    End Sub

End Class
