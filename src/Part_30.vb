' Grades an e-mail task done in the application's own mail client by reading its message and
' contact records. StartPart sets the shared strInternetFilePath and strGlobalOutlookDNS to a
' database file in the temp folder and shows the mail form. CorrectPart then runs Question1 to
' Question5, which query records through OutlookDB and add sub-question marks 200 to 205 or report
' them failed. Question3 grades two sub-questions. Afterwards the part's share goes to Can_Mark
' and the mail forms are disposed.
Imports System.IO
Imports JalriRix.GlobalDeclarations

Public Class Part_30
    Inherits PartsBase
#Region "Variables"

#End Region

    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        ' The database file sits in the user's temp folder; the connection string is that path
        ' prefixed with strProvider.
        strInternetFilePath = Path.GetTempPath & "04000203.accdb"

        strGlobalOutlookDNS = strProvider & strInternetFilePath
        frmOutlookExpress.Show()
    End Sub
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        MyBase.CorrectPart(intPartID)

        ' Reset so that repeated grading does not accumulate marks.
        objGlobalCandidate.Can_Part_Mark = 0

        Question1()
        Question2()
        Question3()
        Question4()
        Question5()

        ' The same share formula as in the other parts: the part mark divided by the number of
        ' exam parts.
        objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO


        '-To Unload Form
        frmAddressBook.Dispose()
        frmOutlookExpress.Dispose()
    End Sub
#Region " Functions "
    ''' <summary>
    ''' Credits 200 when the message sent to the given address contains the expected text, its
    ''' recipient equals contact 33's first e-mail, and message 34 is flagged as forwarded.
    ''' </summary>
    Private Sub Question1()
        Try
            Dim dt As DataTable
            Dim Address As OutlookContacts
            Dim To_C As String
            Dim MsgBody As String
            Dim strBody As String = "Dear Mr. Smith, Mr. Taylor has been interviewed and appointed. For your action."
            dt = OutlookDB.GetOneMessageByTo("jsmith@training.example")
            ' Rows(0) is read before the row count is checked, so an empty result throws and lands
            ' in the Catch, which reports 200 failed.
            To_C = dt.Rows(0).Item("msgTo")
            Address = New OutlookContacts
            OutlookDB.GetContact(33, Address)
            ' A non-zero row count is treated as True.
            If dt.Rows.Count Then
                MsgBody = "" & dt.Rows(0).Item("msgBody")
                dt = OutlookDB.GetOneMessage(34)
                ' InStr returns 0 when the text is absent, so Not (… = 0) means the body contains
                ' it. The recipient is compared after trimming and removing semicolons, and `And`
                ' evaluates all three conditions.
                If dt.Rows(0).Item("msgIsForwarded") And Not (InStr(MsgBody, strBody) = 0) And Address.EmailAddress(0).email = To_C.Trim.Replace(";", "") Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(200))

                Else
                    ReportQuestion(200, False)
                End If
            Else
                ReportQuestion(200, False)
            End If
        Catch ex As Exception
            ReportQuestion(200, False)
        End Try
    End Sub
    ''' <summary>
    ''' Credits 201 when a message to the given address contains the expected text and message 33 is
    ''' both read and replied to.
    ''' </summary>
    Private Sub Question2()
        Try
            Dim dt As DataTable
            dt = OutlookDB.GetOneMessageByTo("consultation-education@training.example")
            If dt.Rows.Count = 0 Then
                ReportQuestion(201, False)
                Exit Sub
            End If
            Dim MsgBody As String
            Dim strBody As String = "Please reconsider the last point. Regards."
            Dim Flag As Integer

            MsgBody = "" & dt.Rows(0).Item("msgBody")
            Flag = InStr(MsgBody, strBody)

            dt = OutlookDB.GetOneMessage(33)
            ' Flag is InStr's 1-based position of the text, so any value above 0 means it was
            ' found.
            If dt.Rows(0).Item("msgRead") And dt.Rows(0).Item("msgIsReplayed") And (Flag > 0) Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(201))
            Else
                ReportQuestion(201, False)
            End If
        Catch ex As Exception
            ReportQuestion(201, False)
        End Try
    End Sub
    Private Sub Question3()
        Try
            Dim dt As DataTable
            Dim Address As New OutlookContacts
            Dim strName As String
            Dim strEmail As String = Nothing
            Dim strBody As String
            ' Looks up contact 54 and takes its default e-mail; if several entries are marked
            ' default, the last one wins because the loop does not exit early.
            OutlookDB.GetContact(54, Address)
            If Address Is Nothing Then ReportQuestion(202, False)
            strName = Address.FirstName
            For Each item As OutlookEmails In Address.EmailAddress
                If item.default = True Then
                    strEmail = item.Email

                End If
            Next
            dt = OutlookDB.GetOneMessageByTo("mjones@training.example")
            strBody = "Enclosed herewith the Ministers approval for the accreditation of center."
            If dt.Rows.Count Then
                If (dt.Rows(0).Item("msgTo") IsNot DBNull.Value) And (dt.Rows(0).Item("msgbody") IsNot DBNull.Value) Then
                    ' The recipient field only has to contain the default e-mail, so extra
                    ' recipients still pass, and the body must contain strBody.
                    If (InStr("" & dt.Rows(0).Item("msgTo").Trim.Replace(";", ""), strEmail.Trim) > 0) And Not (InStr(dt.Rows(0).Item("msgbody"), strBody) = 0) Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(202))
                    Else
                        ReportQuestion(202, False)
                    End If
                Else
                    ReportQuestion(202, False)
                End If
            Else
                ReportQuestion(202, False)
            End If
        Catch ex As Exception
            ReportQuestion(202, False)
        End Try
        ' Sub-question 203 is graded in its own Try, so an error while grading 202 does not stop
        ' it.
        Try
            Dim dt As DataTable
            dt = OutlookDB.GetOneMessageByTo("mjones@training.example")
            Dim strPublicFolder As String = "C:\Valtezo\Societies.xlsx"
            If dt.Rows.Count Then
                ' The attachment list must contain the given file path, and the message must be
                ' stored in folder 6.
                If (InStr("" & dt.Rows(0).Item("msgAttachment").Trim.Replace(";", ""), strPublicFolder) > 0) And CInt(dt.Rows(0).Item("msgFolder")) = 6 Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(203))
                Else
                    ReportQuestion(203, False)
                End If

            Else
                ReportQuestion(203, False)
            End If
        Catch ex As Exception
            ReportQuestion(203, False)
        End Try


    End Sub
    ''' <summary>
    ''' Credits 204 when message 36 is marked as read.
    ''' </summary>
    Private Sub Question4()
        Try
            Dim dt As DataTable
            dt = OutlookDB.GetOneMessage(36)
            If dt IsNot Nothing Then
                If dt.Rows(0).Item("msgRead") Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(204))
                Else
                    ReportQuestion(204, False)
                End If
            Else
                ReportQuestion(204, False)
            End If
        Catch ex As Exception
            ReportQuestion(204, False)
        End Try
    End Sub
    ''' <summary>
    ''' Credits 205 when message 37 is stored in folder 8.
    ''' </summary>
    Private Sub Question5()
        Try
            Dim dt As DataTable
            dt = OutlookDB.GetOneMessage(37)
            If dt.Rows.Count Then
                If CInt(dt.Rows(0).Item("msgFolder")) = 8 Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(205))
                Else
                    ReportQuestion(205, False)
                End If
            Else
                ReportQuestion(205, False)
            End If
        Catch ex As Exception
            ReportQuestion(205, False)
        End Try
    End Sub
#End Region

End Class
