''' <summary>
''' Grades a candidate's Access database for one exam part. StartPart starts a visible Access
''' instance, opens the file recorded for the part, and keeps its path in strDBPath. CorrectPart
''' then resets the part mark and checks with CheckOpen that the same file is still the current
''' database. Only if it is does it run Question1 to Question5, each of which adds the marks of
''' sub-questions 166 to 172 or reports them. Finally a share of the part mark is added to the
''' candidate's total. If Access cannot be reached, all seven sub-questions are reported.
''' </summary>
Public Class Part_26
    Inherits PartsBase

    Dim bQuestion As Boolean = False
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objAccessApplication = New Microsoft.Office.Interop.Access.Application
        objAccessApplication.Visible = True

        Dim taFile As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtFile As DataTable
        dtFile = taFile.GetDataByPartID(intPartID)

        Dim drFileFound() As DataRow
        ' If no row matches, indexing element 0 below raises an exception, so no database is
        ' opened.
        drFileFound = dtFile.Select("file_part_id = " & intPartID)

        ' The stored path is later compared by CheckOpen and passed to every SQL call in the
        ' question checks.
        strDBPath = drFileFound(0).Item("file_path")
        ' The second argument False opens the file in shared mode rather than exclusive mode.
        objAccessApplication.OpenCurrentDatabase(drFileFound(0).Item("file_path"), False)
    End Sub
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            MyBase.CorrectPart(intPartID)
            ' The part mark is reset so that only the marks earned by the question checks below
            ' add up in it.
            objGlobalCandidate.Can_Part_Mark = 0
            ' When the check fails, CheckOpen has already reported every sub-question, so the
            ' question checks are skipped.
            Dim blnOpen As Boolean = CheckOpen()
            If blnOpen Then
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            End If
            ' This runs even when the questions were skipped, so it then adds zero. For example, a
            ' part mark of 8 with 4 exam parts adds 2.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
        Catch ex As Exception
            ' Only this HRESULT is treated as Access having stopped responding. Any
            ' other exception is rethrown to the caller.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Reports every sub-question of this part, 166 to 172, as not achieved.
                For i As Integer = 166 To 172
                    ReportQuestion(i)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If

        End Try
    End Sub
    Private Function CheckOpen() As Boolean
        Try
            ' A count of zero in the first workspace means no database is open at all.
            If objAccessApplication.DBEngine.Workspaces(0).Databases.Count > 0 Then
                ' Compares the full paths without regard to case, so any other open file counts as
                ' not open.
                If objAccessApplication.CurrentDb.Name.ToLower = LCase(strDBPath) Then
                    Return True
                End If
                For i As Integer = 166 To 172
                    ReportQuestion(i)
                Next
                Return False
            Else
                For i As Integer = 166 To 172
                    ReportQuestion(i)
                Next
                Return False
            End If
        Catch ex As Exception
            ' Handled the same way as in CorrectPart, and returns False so that no question check
            ' runs.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                For i As Integer = 166 To 172
                    ReportQuestion(i)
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
            Dim blnFirst As Boolean, blnSecond As Boolean
            blnFirst = False
            blnSecond = False
            Dim strSql As String = "SELECT * from [Current Courses]"
            Dim dt As DataTable = AccessExecuteSQLNewOffice(strDBPath, strSql)
            If Not dt Is Nothing Then
                ' The rows are only scanned when the result has exactly four columns; otherwise
                ' both sub-questions fail.
                If dt.Columns.Count = 4 Then
                    Dim dr As DataRow
                    For i As Integer = 0 To dt.Rows.Count - 1
                        dr = dt.Rows(i)
                        ' Columns are compared in order as text. Each flag is set by a different
                        ' row, so both can pass within one result set.
                        If CheckNull(dr.Item(0)) = "Room 602" And CheckNull(dr.Item(1)) = "Jordanian accountant" And CheckNull(dr.Item(2)) = "12" And CheckNull(dr.Item(3)) = "244" Then
                            blnFirst = True
                        ElseIf CheckNull(dr.Item(0)) = "Room 603" And CheckNull(dr.Item(1)) = "Arab accountant" And CheckNull(dr.Item(2)) = "32" And CheckNull(dr.Item(3)) = "178" Then
                            blnSecond = True
                        End If
                    Next
                End If
            End If

            If blnFirst Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(166))
            Else
                ReportQuestion(166)
            End If
            If blnSecond Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(167))
            Else
                ReportQuestion(167)
            End If
        Catch ex As Exception
            ' Any failure, such as a missing table, reports both sub-questions.
            ReportQuestion(166)
            ReportQuestion(167)
        End Try

    End Sub
    Private Sub Question2()
        Try
            Dim blnFirst As Boolean, blnSecond As Boolean, blnExist As Boolean
            blnSecond = True
            blnFirst = True
            blnExist = False
            For Each objtable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                ' Attributes of zero limit the loop to plain local tables and skip system and
                ' linked tables, whose attribute flags are set.
                If objtable.Attributes = 0 Then
                    If objtable.Name = "Periodical Bulletins" Then
                        Dim dt As DataTable = AccessExecuteSQLNewOffice(strDBPath, "SELECT  * FROM [Periodical Bulletins]")
                        If Not dt Is Nothing Then
                            ' Only a table with at least one row and at least four columns is
                            ' graded. Anything else leaves blnExist False.
                            If dt.Rows.Count > 0 And dt.Columns.Count >= 4 Then
                                blnExist = True
                                Dim strExist As String = "004;005;"
                                For Each objrowsoffset As DataRow In dt.Rows
                                    If Not IsDBNull(objrowsoffset(0)) Then
                                        ' InStr searches for the value inside "004;005;". A
                                        ' first-column value of 004 or 005, or any other text
                                        ' found in that string, fails sub-question 168.
                                        If InStr(strExist, objrowsoffset(0)) > 0 Then
                                            blnFirst = False
                                            Exit For
                                        End If
                                    End If
                                Next
                                If blnFirst Then
                                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(168))
                                Else
                                    ReportQuestion(168)
                                End If
                                For Each objrows As DataRow In dt.Rows
                                    ' Every row must hold exactly "Lebanon" in the fourth column.
                                    ' A single null or different value fails sub-question 169.
                                    If IsDBNull(objrows(3)) Then
                                        blnSecond = False
                                        Exit For
                                    ElseIf objrows(3) <> "Lebanon" Then
                                        blnSecond = False
                                        Exit For
                                    End If
                                Next
                                If blnSecond Then
                                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(169))
                                Else
                                    ReportQuestion(169)
                                End If
                                ' Grading stops after the first qualifying table, so the reporting
                                ' after the loop is not reached.
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next
            ' The table is missing, empty or too narrow, so both sub-questions are reported.
            If Not blnExist Then
                For i As Integer = 168 To 169
                    ReportQuestion(i)
                Next
            End If
        Catch ex As Exception
            For i As Integer = 168 To 169
                ReportQuestion(i)
            Next
        End Try

    End Sub
    Private Sub Question3()
        Try
            For Each objTable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If objTable.Attributes = 0 Then
                    If objTable.Name = "Accredited Centers" And objTable.Indexes.Count > 0 Then
                        For i As Integer = 0 To objTable.Indexes.Count - 1
                            For Each ojbfield As dao.Field In objTable.Indexes(i).Fields
                                ' Passes when any index that contains the field "Center Number" is
                                ' not unique. A unique index on that field alone does not earn the
                                ' mark.
                                If ojbfield.Name = "Center Number" And Not objTable.Indexes(i).Unique Then
                                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(170))
                                    Exit Sub
                                End If
                            Next
                        Next
                    End If
                End If
            Next
            ' Reached when the table, the field or a non-unique index on it is absent.
            ReportQuestion(170)
        Catch ex As Exception
            ReportQuestion(170)
        End Try

    End Sub
    Private Sub Question4()
        Try
            For Each objTable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If objTable.Attributes = 0 Then
                    ' The mark is earned only when no local table named "Old ASCA" remains.
                    If objTable.Name = "Old ASCA" Then
                        ReportQuestion(171)
                        Exit Sub
                    End If
                End If
            Next
            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(171))
        Catch ex As Exception
            ReportQuestion(171)
        End Try
    End Sub
    Private Sub Question5()
        Try
            For Each objTable As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If objTable.Attributes = 0 Then
                    If objTable.Name = "Tests" Then
                        Dim dtStudentSQL As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [Tests]")
                        Dim dtPrimary As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [Exams]")
                        ' When the column counts differ, neither branch runs, the loop continues,
                        ' and the sub-question is reported after it.
                        If dtPrimary.Rows.Count > 0 And dtPrimary.Columns.Count = dtStudentSQL.Columns.Count Then
                            For i As Integer = 0 To dtPrimary.Rows.Count - 1
                                ' Compares only the first column, row by row. If Tests has fewer
                                ' rows than Exams, for example 2 against 3, then Rows(2) throws
                                ' and the Catch reports the sub-question.
                                If dtPrimary.Rows(i).Item(0) <> dtStudentSQL.Rows(i).Item(0) Then
                                    ReportQuestion(172)
                                    Exit Sub
                                End If
                            Next
                            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(172))
                            Exit Sub
                        ElseIf dtPrimary.Rows.Count <= 0 And dtPrimary.Columns.Count = dtStudentSQL.Columns.Count Then
                            If dtPrimary.Columns(0).ColumnName = dtStudentSQL.Columns(0).ColumnName Then
                                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(172))
                                Exit Sub
                            Else
                                ReportQuestion(172)
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next
            ' Reached when no local table named Tests exists.
            ReportQuestion(172)
        Catch ex As Exception
            ReportQuestion(172)
        End Try

    End Sub
End Class
