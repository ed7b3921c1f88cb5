' Sets up a mail-client exercise and grades it from the mail database. StartPart points the mail
' connection string at a temp file and shows the mail form. CorrectPart runs five checks that read
' messages and a contact back from that database. Each check adds a sub-question mark or reports
' the question, with any exception counted as a miss. Question3 grades two sub-questions in
' separate Try blocks, so a failure in the first does not stop the second. Grading finishes by
' closing the address book and mail forms and adding the scaled part mark to the candidate's
' total.
Imports System.IO

Public Class Part_15

    Inherits PartsBase

    Public Overrides Sub StartPart(ByVal intPartID As Integer)

        ' The shared strInternetFilePath variable is overwritten with the mail file path, so any
        ' later reader of it gets this path.
        strInternetFilePath = Path.GetTempPath & "04010106.accdb"
        strGlobalOutlookDNS = strProvider & strInternetFilePath

        frmOutlookExpress.Show()

    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)

        MyBase.CorrectPart(intPartID)

        GlobalDeclarations.objGlobalCandidate.Can_Part_Mark = 0

        Question1()
        Question2()
        Question3()
        Question4()
        Question5()

        ' A part mark of 8 with 4 exam parts adds 2 to Can_Mark.
        objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO

        frmAddressBook.Close()
        frmOutlookExpress.Close()

    End Sub

    ''' <summary>
    ''' Passes when the first message sent to the target address contains the expected sentence and
    ''' message 34 is flagged as forwarded. Only row 0 of each table is examined.
    ''' </summary>
    Private Sub Question1()
        Dim dt As DataTable
        Dim strText1 As String
        Dim strText2 As String
 
        Try
            strText1 = "الأستاذ سعيد، تمت مقابلة السيد محمد والموافقة على تعيينه، لإجراء اللازم رجاءا"

            dt = OutlookDB.GetOneMessageByTo("employee.one@company.example")
            If dt.Rows.Count <> 0 Then
                ' Prefixing "" turns a DBNull body into an empty string, so InStr returns 0
                ' instead of failing.
                strText2 = "" & dt.Rows(0).Item("msgBody")
                dt = OutlookDB.GetOneMessage(34)
                ' VB's And does not short-circuit, so both conditions are always evaluated. If
                ' GetOneMessage(34) returns no rows, Rows(0) throws and the Catch reports 97.
                If dt.Rows(0).Item("msgIsForwarded") And (InStr(strText2, strText1) <> 0) Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(97))
                Else
                    ReportQuestion(97)
                End If
            Else
                ReportQuestion(97)
            End If

        Catch ex As Exception
            ReportQuestion(97)
        End Try

    End Sub

    Private Sub Question2()
        Dim dt As DataTable
        Dim strText1 As String
        Dim strText2 As String
        Dim intText As Integer
        Try

            dt = OutlookDB.GetOneMessageByTo("consultation-education@company.example")

            ' With no reply found, the question is reported and the method returns before any body
            ' text is read.
            If dt.Rows.Count = 0 Then

                ReportQuestion(98)
                Exit Sub


            End If

            strText1 = "ارجو اعادة النظر في النقطة الأخيرة مع الشكر"
            strText2 = "" & dt.Rows(0).Item("msgBody")
            intText = InStr(strText2, strText1)
            dt = OutlookDB.GetOneMessage(33)
            ' All three must hold: message 33 is read, message 33 is marked replied, and the reply
            ' body contains the sentence. InStr gives a 1-based position, so a match at the very
            ' start still yields 1 and passes.
            If dt.Rows(0).Item("msgRead") And dt.Rows(0).Item("msgIsReplayed") And intText > 0 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(98))
            Else
                ReportQuestion(98)
            End If

        Catch ex As Exception
            ReportQuestion(98)
        End Try

    End Sub

    Private Sub Question3()
        ' sendmail -- contact -- email
        Dim objContact As OutlookContacts
        Dim emlo As OutlookEmails
        Dim dt As DataTable
        Dim strText1 As String
        Dim strText2 As String
        Dim strText3 As String

        Try
            objContact = New OutlookContacts
            OutlookDB.GetContact(54, objContact)
            If objContact Is Nothing Then
                ReportQuestion(99)
            End If

            strText3 = objContact.FirstName
            strText1 = Nothing

            ' If several addresses are flagged default, the last one wins. If none is, strText1
            ' stays Nothing and the IsNullOrEmpty test fails the check.
            For Each emlo In objContact.EmailAddress
                If emlo.default = True Then
                    strText1 = emlo.Email
                End If
            Next

            dt = OutlookDB.GetOneMessageByTo("staff.member@company.example")

            strText2 = "مرفق طيه، موافقة السيد الوزير على اعتماد مركزكم العامر"

            If dt.Rows.Count <> 0 Then
                ' Both fields are checked against DBNull because msgbody is passed to InStr
                ' without the "" prefix used elsewhere.
                If dt.Rows(0).Item("msgTo") IsNot DBNull.Value And dt.Rows(0).Item("msgbody") IsNot DBNull.Value Then
                    ' The recipient field only needs to contain the contact's default address, so
                    ' a message addressed to several recipients can still pass.
                    If Not String.IsNullOrEmpty(strText1) And InStr("" & dt.Rows(0).Item("msgTo"), strText1) > 0 And InStr(dt.Rows(0).Item("msgbody"), strText2) <> 0 Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(99))
                    Else
                        ReportQuestion(99)
                    End If
                Else
                    ReportQuestion(99)
                End If
            Else
                ReportQuestion(99)
            End If

        Catch ex As Exception
            ReportQuestion(99)

        End Try

        '  att 
        Try

            ' The message is fetched again so this sub-question is graded even when the first
            ' block threw.
            dt = OutlookDB.GetOneMessageByTo("staff.member@company.example")

            strText1 = "C:\كامبردج\المجامع.xlsx"

            If dt.Rows.Count <> 0 Then
                ' The attachment field must contain the expected file path, and the message's
                ' folder number must equal 6.
                If InStr("" & dt.Rows(0).Item("msgAttachment"), strText1) > 0 And CInt(dt.Rows(0).Item("msgFolder")) = 6 Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(100))
                Else
                    ReportQuestion(100)
                End If
            Else
                ReportQuestion(100)
            End If

        Catch ex As Exception
            ReportQuestion(100)

        End Try

    End Sub

    Private Sub Question4()
        Dim dt As DataTable

        Try
            dt = OutlookDB.GetOneMessage(36)

            ' dt is checked only for Nothing. An empty table makes Rows(0) throw, and the Catch
            ' reports 101.
            If dt IsNot Nothing Then
                If dt.Rows(0).Item("msgRead") Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(101))
                Else
                    ReportQuestion(101)
                End If
            Else
                ReportQuestion(101)
            End If


        Catch ex As Exception
            ReportQuestion(101)
        End Try

    End Sub

    Private Sub Question5()

        Dim dt As DataTable

        Try
            dt = OutlookDB.GetOneMessage(37)

            If dt.Rows.Count <> 0 Then
                ' Passes only when message 37 has folder number 8.
                If CInt(dt.Rows(0).Item("msgFolder")) = 8 Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(102))
                Else
                    ReportQuestion(102)
                End If
            Else
                ReportQuestion(102)
            End If

        Catch ex As Exception
            ReportQuestion(102)
        End Try


    End Sub

End Class
