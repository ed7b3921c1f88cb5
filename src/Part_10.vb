' Marks an exam part by inspecting an Access database the candidate has edited. StartPart launches
' a visible Access instance, opens the part's file and stores its path in strDBPath. CorrectPart
' later confirms that the same file is still the current database, then runs Question1 to
' Question5. Between them these cover sub-questions 56 to 62, each either adding its mark to
' Can_Part_Mark or reporting that sub-question wrong. Each question catches its own errors, so a
' failure costs only its own sub-questions, and the part total is then spread into the candidate's
' overall mark.
Imports TorvatecMessage
Imports ComponentFactory.Krypton.Toolkit

Public Class Part_10
    Inherits PartsBase

    Public Overrides Sub StartPart(ByVal intPartID As Integer)

        ' The instance is left open and visible so the candidate can work in it, and CorrectPart
        ' later reads from this same object.
        objAccessApplication = New Microsoft.Office.Interop.Access.Application
        objAccessApplication.Visible = True

        Dim dtRows As DataRow()
        Dim daFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtFiles As DataTable = daFiles.GetDataByPartID(intPartID)
        ' The Select repeats the part filter on a table already fetched by part ID. At least one
        ' row must come back, because only the first row's path is used and an empty result throws
        ' on the next line.
        dtRows = dtFiles.Select("file_part_id = " & intPartID)

        strDBPath = dtRows(0).Item("file_path")

        objAccessApplication.OpenCurrentDatabase(dtRows(0).Item("file_path"))

    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)

        Try

            MyBase.CorrectPart(intPartID)

            ' Reset before the questions run, since each one only adds to this running total.
            objGlobalCandidate.Can_Part_Mark = 0.0

            Dim blDBOpen As Boolean = CheckOpen()

            ' When CheckOpen returns False it has already reported 56 to 62 wrong, so skipping the
            ' questions leaves the part mark at zero.
            If blDBOpen Then

                Question1()
                Question2()
                Question3()
                Question4()
                Question5()

            End If

            ' The part mark is split across the exam's parts; for example, a part mark of 60 with
            ' EXAM_PARTS_NO of 4 adds 15. On the handled Access-closed error this line is skipped,
            ' so nothing is added.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO

        Catch ex As Exception
            ' This message means the candidate closed Access mid-correction. It is matched by its
            ' HRESULT, so any other error is rethrown. Sub-questions 56 to 62 are
            ' then all marked wrong.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)

                For i As Integer = 56 To 62
                    ReportQuestion(i, False)
                Next

                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If
        End Try

    End Sub

    Private Function CheckOpen() As Boolean
        Try
            ' Workspace 0 holds the databases open in this Access instance; with none open, every
            ' sub-question of the part is failed.
            If objAccessApplication.DBEngine.Workspaces.Item(0).Databases.Count > 0 Then
                ' Paths are compared case-insensitively. If another database is open, this returns
                ' False and reports sub-questions 56 to 62 as wrong.
                If objAccessApplication.CurrentDb.Name.ToLower = LCase(strDBPath) Then
                    Return True
                End If
                For i As Integer = 56 To 62
                    ReportQuestion(i, False)
                Next
                Return False
            Else
                For i As Integer = 56 To 62
                    ReportQuestion(i, False)
                Next
                Return False
            End If
        Catch ex As Exception
            ' Handled as in CorrectPart, except that False is returned, so CorrectPart still adds
            ' the part mark, which is zero at this point.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)

                For i As Integer = 56 To 62
                    ReportQuestion(i, False)
                Next

                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If
        End Try
    End Function

    Private Sub Question1()
        Try
            Dim blHasRuss As Boolean = True
            Dim blHasCuwait As Boolean = False
            Dim blHasData As Boolean = False

            ' Reads the table through a query on the file at strDBPath rather than the live Access
            ' session; a Nothing result fails both sub-questions.
            Dim dtOffice As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [مكاتب أجيب]")
            If Not (dtOffice Is Nothing) Then
                blHasData = True
                ' Sub-question 56 starts true and is lost if any row has 9 in the first column or
                ' the first given name in the second. Sub-question 57 starts false and is won by
                ' any row pairing 1 with the other name. With no rows or fewer than two columns,
                ' 56 still passes because it then needs only blHasData.
                If dtOffice.Rows.Count > 0 And dtOffice.Columns.Count >= 2 Then
                    For Each drOff As DataRow In dtOffice.Rows
                        If CheckNull(drOff.Item(0)) = 9 Or CheckNull(drOff.Item(1)) = "الكويت" Then blHasRuss = False
                        If CheckNull(drOff.Item(0)) = 1 And CheckNull(drOff.Item(1)) = "روسيا" Then blHasCuwait = True
                    Next
                End If
            End If

            If blHasRuss And blHasData Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(56))
            Else
                ReportQuestion(56, False)
            End If

            If blHasCuwait And blHasData Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(57))
            Else
                ReportQuestion(57, False)
            End If

        Catch ex As Exception
            ReportQuestion(56, False)
            ReportQuestion(57, False)
        End Try
    End Sub

    Private Sub Question2()
        Try
            Dim dtTradeMarks As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [العلامات التجارية]")

            If Not (dtTradeMarks Is Nothing) Then
                ' Only the first row is checked, and the table must have exactly four columns; the
                ' last value is compared as text.
                If dtTradeMarks.Rows.Count > 0 And dtTradeMarks.Columns.Count = 4 Then
                    Dim drTrade As DataRow = dtTradeMarks.Rows(0)

                    If CheckNull(drTrade.Item(0)) = 96 And CheckNull(drTrade.Item(1)) = "كولا" And CheckNull(drTrade.Item(2)) = "العقبة" And CheckNull(drTrade.Item(3)) = "2536" Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(58))
                    Else
                        ReportQuestion(58, False)
                    End If
                Else
                    ReportQuestion(58, False)
                End If
            Else
                ReportQuestion(58, False)
            End If

        Catch ex As Exception
            ReportQuestion(58, False)
        End Try
    End Sub

    Private Sub Question3()
        Try

            Dim blHasOneWay As Boolean = False
            Dim blHasTwoWays As Boolean = False

            For Each tdTable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                ' An Attributes value of 0 limits the scan to plain local tables, skipping system
                ' and linked tables, which carry attribute flags.
                If tdTable.Attributes = 0 Then
                    If tdTable.Name = "علامات تجارية" Then
                        blHasOneWay = True
                        ' DAO field Type 3 is Integer, 2 bytes wide. Sub-question 59 needs the
                        ' table to hold only that single field, while 60 needs only the table to
                        ' exist.
                        If tdTable.Fields.Count = 1 And tdTable.Fields(0).Name = "علامات بصدد التسجيل" And tdTable.Fields(0).Size = 2 And tdTable.Fields(0).Type = 3 Then blHasTwoWays = True
                        Exit For
                    End If
                End If
            Next

            If blHasTwoWays Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(59))
            Else
                ReportQuestion(59, False)
            End If

            If blHasOneWay Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(60))
            Else
                ReportQuestion(60, False)
            End If

        Catch ex As Exception
            ReportQuestion(59, False)
            ReportQuestion(60, False)
        End Try
    End Sub

    Private Sub Question4()
        Try
            For Each tdTable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If tdTable.Attributes = 0 Then
                    If tdTable.Name = "التصديق القانوني" Then
                        ' Sub-question 61 passes only when this table is absent, so finding it
                        ' fails the sub-question at once.
                        ReportQuestion(61, False)
                        Exit Sub
                    End If
                End If

            Next

            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(61))

        Catch ex As Exception
            ReportQuestion(61, False)
        End Try
    End Sub

    Private Sub Question5()
        Try
            For Each tdTable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If tdTable.Attributes = 0 Then
                    If tdTable.Name = "مكاتب الدول" Then
                        ' Sub-question 62 first requires this table to be absent; finding it fails
                        ' the sub-question without checking the second table.
                        ReportQuestion(62, False)
                        Exit Sub
                    End If
                End If
            Next

            For Each tdTable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If tdTable.Attributes = 0 Then
                    If tdTable.Name = "مكاتب الاتصال" Then
                        If tdTable.Fields.Count = 2 Then
                            ' The first field must be Integer (Type 3, 2 bytes) and the second
                            ' Text (Type 10) of size 50, in that order, with no other fields.
                            If tdTable.Fields(0).Name = "رقم المكتب" And tdTable.Fields(0).Type = 3 And tdTable.Fields(0).Size = 2 And tdTable.Fields(1).Name = "اسم المكتب" And tdTable.Fields(1).Type = 10 And tdTable.Fields(1).Size = 50 Then
                                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(62))
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next

            ' Reached when the second table is missing or its fields do not match.
            ReportQuestion(62, False)

        Catch ex As Exception
            ReportQuestion(62, False)
        End Try
    End Sub

End Class
