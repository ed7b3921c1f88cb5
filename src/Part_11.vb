' Grades one exam part in which the candidate edits a Microsoft Access database. StartPart
' launches a visible Access instance, opens the part's file and records its path in strDBPath.
' CorrectPart later confirms that the same database is still the one open before running five
' checks. Each check inspects the open database through DAO TableDefs or reads table contents with
' AccessExecuteSQLNewOffice on strDBPath, then adds a sub-question mark (63 to 69) to
' Can_Part_Mark or reports that sub-question failed. StartPart must run before CorrectPart, since
' objAccessApplication and strDBPath are both set there.
Imports JalriRix.mdlFunctions
Imports JalriRix.mdlVariables
Imports JalriRix.GlobalDeclarations
Imports JalriRix.MicrosoftOfficeDBAccess

Public Class Part_11
    Inherits PartsBase

    Dim bQuestion As Boolean = False
    Public Overrides Sub StartPart(ByVal intPartID As Integer)

        ' A new visible Access instance is created on each call and replaces whatever
        ' objAccessApplication held before.
        objAccessApplication = New Microsoft.Office.Interop.Access.Application
        objAccessApplication.Visible = True

        Dim daoFilesTableAdapter As dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim daoFilesDataTable As DataTable
        Dim drFiles() As DataRow
        daoFilesTableAdapter = New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        daoFilesDataTable = daoFilesTableAdapter.GetDataByPartID(intPartID)
        ' The rows from GetDataByPartID are filtered again on file_part_id, and only the first
        ' match is used, so an empty result makes drFiles(0) throw after Access has already been
        ' started.
        drFiles = daoFilesDataTable.Select("file_part_id = " & intPartID)

        ' CheckOpen reads strDBPath to confirm which file is open, and the table queries in the
        ' checks use it too.
        strDBPath = drFiles(0)("file_path")

        ' The False argument opens the file non-exclusively, and the password is empty.
        objAccessApplication.OpenCurrentDatabase(drFiles(0)("file_path"), False, "")

    End Sub
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            MyBase.CorrectPart(intPartID)

            ' The part mark is reset before any check so that marks from an earlier correction do
            ' not carry over, because each Question method only adds to it.
            objGlobalCandidate.Can_Part_Mark = 0

            Dim bOpeningResult As Boolean

            ' If the candidate closed the file or switched to another database, CheckOpen has
            ' already failed all seven sub-questions and none of the checks run.
            bOpeningResult = CheckOpen()

            If bOpeningResult Then
                Question1()
                Question2()
                Question3()
                Question4()
                Question5()
            End If

            ' This line also runs when CheckOpen failed, and then it adds zero. The part total is
            ' averaged over the exam's parts: a part mark of 90 with EXAM_PARTS_NO = 3 adds 30. An
            ' exception reaching the Catch skips this line.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO

        Catch ex As Exception
            ' This is HRESULT 0x800706BA, which is raised when the
            ' Access process can no longer be reached. In that case all sub-questions 63 to 69 are
            ' reported failed, a warning is shown and the error is logged. Any other exception is
            ' rethrown unchanged.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen)
                For j As Integer = 63 To 69
                    ReportQuestion(j, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when DAO workspace 0 holds an open database whose name matches strDBPath,
    ''' ignoring case. The match is on the literal path text, so the same file reached through a
    ''' differently spelled path does not match.
    ''' </summary>
    Private Function CheckOpen() As Boolean

        Dim i As Integer

        Try
            If objAccessApplication.DBEngine.Workspaces(0).Databases.Count > 0 Then
                If objAccessApplication.CurrentDb.Name.ToLower = LCase(strDBPath) Then
                    Return True
                Else
                    For i = 63 To 69
                        ReportQuestion(i, False)
                    Next
                    Return False
                End If
            Else
                For i = 63 To 69
                    ReportQuestion(i, False)
                Next
                Return False
            End If
        Catch ex As Exception
            ' Uses the same disconnected-Access handling as CorrectPart, but returns False instead
            ' of letting the exception out, so CorrectPart still adds the zero part mark.
            If ex.HResult = &H800706BA Then
                TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen)
                For i = 63 To 69
                    ReportQuestion(i, False)
                Next
                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Return False
            Else
                Throw ex
            End If
        End Try

    End Function
    ''' <summary>
    ''' Checks two expected rows in the named table and awards 63 and 64 independently, each failing
    ''' if its row is absent.
    ''' </summary>
    Private Sub Question1()

        Try

            Dim blnFlag1 As Boolean = False
            Dim blnFlag2 As Boolean = False

            Dim SqlQuery As String = "SELECT * from [الدورات الحالية]"

            Dim daShipsData As DataTable = AccessExecuteSQLNewOffice(strDBPath, SqlQuery)


            ' A result with any column count other than four fails both sub-questions, because
            ' rows are matched by column position and not by name.
            If Not daShipsData Is Nothing AndAlso daShipsData.Columns.Count = 4 Then

                For i As Integer = 0 To daShipsData.Rows.Count - 1
                    Dim row As DataRow = daShipsData.Rows(i)

                    ' Row order does not matter and extra rows are ignored. Sub-question 63 needs
                    ' some row equal to the first set of four literals and 64 some row equal to
                    ' the second, each value passed through CheckNull before comparison.
                    If CheckNull(row(0)) = "قاعة 602" And CheckNull(row(1)) = "محاسب أردني" And CheckNull(row(2)) = "12" And CheckNull(row(3)) = "244" Then
                        blnFlag1 = True
                    ElseIf CheckNull(row(0)) = "قاعة 603" And CheckNull(row(1)) = "محاسب عربي" And CheckNull(row(2)) = "32" And CheckNull(row(3)) = "178" Then
                        blnFlag2 = True
                    End If
                Next
            End If

            If blnFlag1 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(63))
            Else
                ReportQuestion(63, False)
            End If

            If blnFlag2 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(64))
            Else
                ReportQuestion(64, False)
            End If


        Catch ex As Exception
            ReportQuestion(63, False)
            ReportQuestion(64, False)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the named table's contents and grades two conditions on it: no excluded codes in the
    ''' first column (65), and one required value in the fourth column of every row (66).
    ''' </summary>
    Private Sub Question2()

        Dim objCandidate As Candidate

        Dim objActiveDB As dao.TableDef

        Try
            Dim blnFlag1 As Boolean = True
            Dim blnFlag2 As Boolean = True

            Dim sqlCodeA As String

            Dim bIsNewsPublicDataCorrect As Boolean = False


            For Each objActiveDB In objAccessApplication.CurrentDb.TableDefs
                ' Attributes = 0 limits the search to ordinary local tables, because system and
                ' linked tables carry attribute flags and are skipped.
                If objActiveDB.Attributes = 0 Then
                    If objActiveDB.Name = "النشرات الدورية" Then
                        Dim daCodeANewsPublic As DataTable = AccessExecuteSQLNewOffice(strDBPath, "SELECT  * FROM [النشرات الدورية]")

                        If daCodeANewsPublic IsNot Nothing Then
                            ' A table with no rows or fewer than four columns leaves
                            ' bIsNewsPublicDataCorrect False, so the loop continues and both 65
                            ' and 66 fail after it.
                            If daCodeANewsPublic.Rows.Count > 0 And daCodeANewsPublic.Columns.Count >= 4 Then

                                bIsNewsPublicDataCorrect = True

                                sqlCodeA = "004;005;"

                                For Each CodeAdatarow As DataRow In daCodeANewsPublic.Rows
                                    ' Null first-column values are skipped and never fail 65.
                                    ' Wrapping both sides in semicolons forces whole-code matches:
                                    ' a value of 05 searches for ;05; in ;004;005; and is not
                                    ' found.
                                    If Not IsDBNull(CodeAdatarow(0)) Then
                                        ' Any first-column value that equals one of the codes
                                        ' in "004;005;" fails 65.
                                        If InStr(";" & sqlCodeA, ";" & CodeAdatarow(0) & ";") > 0 Then
                                            blnFlag1 = False
                                            Exit For
                                        End If
                                    End If
                                Next

                                If blnFlag1 Then
                                    objCandidate = objGlobalCandidate
                                    objCandidate.Can_Part_Mark = objCandidate.Can_Part_Mark + CInt(GetSubQuestionMark(65))

                                Else
                                    ReportQuestion(65, False)
                                End If

                                ' Sub-question 66 passes only if every row's fourth column is
                                ' non-null and equals the literal, and a single null or different
                                ' value fails it.
                                For Each CodeAdatarow As DataRow In daCodeANewsPublic.Rows

                                    If IsDBNull(CodeAdatarow(3)) Then
                                        blnFlag2 = False
                                        Exit For
                                    ElseIf CodeAdatarow(3) <> "لبنان" Then
                                        blnFlag2 = False
                                        Exit For
                                    End If
                                Next

                                If blnFlag2 Then
                                    objCandidate = objGlobalCandidate
                                    objCandidate.Can_Part_Mark = objCandidate.Can_Part_Mark + CInt(GetSubQuestionMark(66))

                                Else
                                    ReportQuestion(66, False)
                                End If

                                ' Returning here skips the fallback after the loop, which would
                                ' otherwise report 65 and 66 failed again.
                                Exit Sub

                            End If
                        End If

                    End If
                End If
            Next
            If Not bIsNewsPublicDataCorrect Then
                For j As Integer = 65 To 66
                    ReportQuestion(j, False)
                Next
            End If

        Catch ex As Exception
            For k As Integer = 65 To 66
                ReportQuestion(k, False)
            Next

        End Try
    End Sub


    ''' <summary>
    ''' Awards 67 when the named table has a non-unique index containing the named field, alone or
    ''' inside a multi-field index. A primary key or other unique index on that field does not
    ''' count.
    ''' </summary>
    Private Sub Question3()

        Dim objCandidate As Candidate

        Dim objActiveDB As dao.TableDef

        Dim objActiveField As dao.Field


        Try

            For Each objActiveDB In objAccessApplication.CurrentDb.TableDefs
                If objActiveDB.Attributes = 0 Then
                    If objActiveDB.Name = "المراكز المعتمدة" And objActiveDB.Indexes.Count > 0 Then
                        For j As Integer = 0 To objActiveDB.Indexes.Count - 1
                            For Each objActiveField In objActiveDB.Indexes(j).Fields
                                If objActiveField.Name = "اسم المركز" And objActiveDB.Indexes(j).Unique = False Then
                                    objCandidate = objGlobalCandidate
                                    objCandidate.Can_Part_Mark = objCandidate.Can_Part_Mark + CInt(GetSubQuestionMark(67))
                                    ' Exit Sub skips the failure report below, which runs only
                                    ' when no such index exists, including when the table itself
                                    ' is missing.
                                    Exit Sub
                                End If
                            Next

                        Next
                    End If
                End If
            Next

            ReportQuestion(67, False)

        Catch ex As Exception
            ReportQuestion(67, False)

        End Try

    End Sub

    ''' <summary>
    ''' Awards 68 when no ordinary local table with this name remains, so deleting or renaming it
    ''' passes and finding it fails at once.
    ''' </summary>
    Private Sub Question4()

        Dim objCandidate As Candidate

        Dim objActiveDB As dao.TableDef

        Try

            For Each objActiveDB In objAccessApplication.CurrentDb.TableDefs
                If objActiveDB.Attributes = 0 Then
                    If objActiveDB.Name = "المجمع القديم" Then
                        ReportQuestion(68, False)
                        Exit Sub
                    End If
                End If
            Next

            objCandidate = objGlobalCandidate
            objCandidate.Can_Part_Mark = objCandidate.Can_Part_Mark + CInt(GetSubQuestionMark(68))
        Catch ex As Exception
            ReportQuestion(68, False)
        End Try
    End Sub


    ''' <summary>
    ''' Grades 69 by comparing the table under its new name with the table under its old name.
    ''' </summary>
    Private Sub Question5()

        Dim objCandidate As Candidate

        Dim objActiveDB As dao.TableDef

        Try

            For Each objActiveDB In objAccessApplication.CurrentDb.TableDefs
                If objActiveDB.Attributes = 0 Then
                    If objActiveDB.Name = "الاختبارات" Then

                        Dim daExamNew As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [الاختبارات]")

                        Dim daExamOLd As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [امتحانات]")

                        ' Both tables are read whenever the new-named one exists, and a Nothing
                        ' result from either leads to the failure after the loop.
                        If Not daExamNew Is Nothing And Not daExamOLd Is Nothing Then

                            ' With rows present, the column counts must agree and each old row's
                            ' first value must equal the new row's at the same position, so row
                            ' order matters. Extra new rows are ignored, while fewer new rows make
                            ' Rows(i) throw, which the Catch reports as a failure.
                            If daExamOLd.Rows.Count > 0 And daExamOLd.Columns.Count = daExamNew.Columns.Count Then
                                For i As Integer = 0 To daExamOLd.Rows.Count - 1
                                    If daExamOLd.Rows(i).Item(0) <> daExamNew.Rows(i).Item(0) Then
                                        ReportQuestion(69, False)
                                        Exit Sub
                                    End If
                                Next
                                objCandidate = objGlobalCandidate
                                objCandidate.Can_Part_Mark = objCandidate.Can_Part_Mark + CInt(GetSubQuestionMark(69))
                                Exit Sub
                            ElseIf daExamOLd.Rows.Count <= 0 And daExamOLd.Columns.Count = daExamNew.Columns.Count Then
                                If daExamOLd.Columns(0).ColumnName = daExamNew.Columns(0).ColumnName Then
                                    objCandidate = objGlobalCandidate
                                    objCandidate.Can_Part_Mark = objCandidate.Can_Part_Mark + CInt(GetSubQuestionMark(69))
                                Else
                                    ReportQuestion(69, False)
                                End If
                                Exit Sub
                            End If

                        End If

                    End If
                End If
            Next
            ' This is reached when the table is missing or the data checks above reached no
            ' decision.
            ReportQuestion(69, False)
        Catch ex As Exception
            ReportQuestion(69, False)
        End Try

    End Sub

End Class
