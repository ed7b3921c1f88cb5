' Grades one exam part by opening the candidate's Access database in a visible Access instance and
' inspecting its tables, a query and a form, scoring sub-questions 70 to 74. StartPart looks up
' the database path for the part and keeps it in strDBPath, which CorrectPart and every check then
' reuse. Question4 runs first and stores its outcome in bQuestion, because the database is then
' closed and reopened before Questions 1 to 3 run. Each check either adds its sub-question mark to
' Can_Part_Mark or calls ReportQuestion. The part total is then averaged into the candidate's
' overall mark.
Imports JalriRix.GlobalDeclarations
Imports JalriRix.mdlFunctions
Imports JalriRix.mdlVariables
Imports access = Microsoft.Office.Interop.Access

Public Class Part_12
    Inherits PartsBase

#Region "Members"
    Private bQuestion As Boolean = False
#End Region

#Region "Methods"
    Public Overrides Sub StartPart(ByVal intPartID As Integer)

        ' A new visible Access instance is created on each call and left open, so CorrectPart can
        ' inspect the candidate's work in it.
        objAccessApplication = New access.Application
        objAccessApplication.Visible = True


        Dim tabQue_Files As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtQue_Files As DataTable
        Dim drQue_Files() As DataRow

        dtQue_Files = tabQue_Files.GetDataByPartID(intPartID)

        ' Only the first matching row's file_path is used; if no row matches, indexing row 0
        ' throws.
        drQue_Files = dtQue_Files.Select("file_part_id = " & intPartID)

        strDBPath = drQue_Files(0)("file_path")
        objAccessApplication.OpenCurrentDatabase(drQue_Files(0)("file_path"))

    End Sub

    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)

        Try

            MyBase.CorrectPart(intPartID)

            ' Resets the part mark so a repeated correction starts from zero.
            objGlobalCandidate.Can_Part_Mark = 0.0

            If CheckOpen() Then

                ' Question4 has to run before the close and reopen, because reopening the database
                ' unloads any open form and IsLoaded would then be false.
                Question4()
                objAccessApplication.CloseCurrentDatabase()
                objAccessApplication.OpenCurrentDatabase(strDBPath)

                Question1()
                Question2()
                Question3()

                ' Sub-question 73 is scored from the bQuestion flag that Question4 set earlier.
                If bQuestion Then
                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(73))
                Else
                    ReportQuestion(73)
                End If

                Question5()

            End If

            ' This runs even when CheckOpen fails, adding zero. Example: a part mark of 20 with
            ' EXAM_PARTS_NO of 5 adds 4 to Can_Mark.
            objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)

        Catch ex As Exception

            ' &H800706BA is the COM "RPC server is unavailable" error, raised when Access is no
            ' longer running. Every sub-question is reported, and the error is logged instead of
            ' rethrown. Any other error propagates.
            If ex.HResult = &H800706BA Then

                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)

                For i As Integer = 70 To 74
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

            ' With no open database, or with a different file open, all five sub-questions are
            ' reported. The path comparison ignores case.
            If objAccessApplication.DBEngine.Workspaces(0).Databases.Count > 0 Then
                If objAccessApplication.CurrentDb.Name.ToLower = strDBPath.ToLower Then
                    Return True
                End If

                For j As Integer = 70 To 74
                    ReportQuestion(j)
                Next
                Return False
            Else

                For j As Integer = 70 To 74
                    ReportQuestion(j)
                Next
                Return False

            End If


        Catch ex As Exception

            If ex.HResult = &H800706BA Then

                TorvatecMessage.Show(objGlobalKeys.GetKey(81, TORVATECLanguage.[Nothing]).Replace("@@@", CStr(intPartNumber)), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)

                For k As Integer = 70 To 74
                    ReportQuestion(k)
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
            For Each objTableDef As dao.TableDef In objAccessApplication.CurrentDb.TableDefs

                ' An Attributes value of zero means no flags are set, so system and linked tables
                ' are skipped and only ordinary local tables are examined.
                If objTableDef.Attributes = 0 Then
                    ' Sub-question 70 passes only when no local table of this name remains.
                    ' Finding one fails it immediately.
                    If objTableDef.Name = "تقييم قديم" Then
                        ReportQuestion(70)
                        Exit Sub
                    End If
                End If

            Next

            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(70))

        Catch ex As Exception
            ReportQuestion(70)

        End Try

    End Sub

    Private Sub Question2()

        Try

            Dim bNames1, bNames2 As Boolean
            bNames1 = False
            bNames2 = False

            ' A Nothing result, or a row count other than four, leaves both flags false, so
            ' sub-question 71 fails.
            Dim dtTable1 As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [التقييم الأول]")

            If Not dtTable1 Is Nothing Then
                If dtTable1.Rows.Count = 4 Then

                    Dim dtTable2 As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [التقييم الثاني]")

                    If Not dtTable2 Is Nothing Then
                        If dtTable2.Rows.Count = 4 Then

                            ' Both expected name pairs must appear in the first two columns of the
                            ' second table, in any row order. CheckNull is applied before
                            ' comparing.
                            For Each drTable2 As DataRow In dtTable2.Rows
                                If CheckNull(drTable2.Item(0)) = "سامر نبيل" And CheckNull(drTable2.Item(1)) = "سامر" Then
                                    bNames1 = True
                                Else
                                    If CheckNull(drTable2.Item(0)) = "كريم فؤاد" And CheckNull(drTable2.Item(1)) = "كريم" Then
                                        bNames2 = True
                                    End If
                                End If
                            Next

                        End If

                    End If

                End If

            End If

            If bNames1 And bNames2 Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(71))
            Else
                ReportQuestion(71)
            End If

        Catch ex As Exception
            ReportQuestion(71)

        End Try

    End Sub

    Private Sub Question3()

        Try

            Dim dtTable1, dtTable2 As DataTable
            Dim i, j As Integer

            dtTable2 = AccessExecuteSQLNewOffice(strDBPath, "select * from [الاستعلام الأول]")
            ' The query's output must match this two-column projection of the table: the same
            ' column names in the same positions and the same values row by row. Since neither
            ' statement has ORDER BY, the row order returned by Access must also agree.
            dtTable1 = AccessExecuteSQLNewOffice(strDBPath, "SELECT [التقييم الأول].[الاسم الأول], [التقييم الأول].[اسم العائلة] FROM [التقييم الأول]")

            If Not dtTable1 Is Nothing And Not dtTable2 Is Nothing Then
                If dtTable1.Rows.Count = dtTable2.Rows.Count And dtTable1.Columns.Count = dtTable2.Columns.Count Then

                    For i = 0 To dtTable1.Columns.Count - 1
                        If dtTable1.Columns.Item(i).ColumnName <> dtTable2.Columns.Item(i).ColumnName Then
                            ReportQuestion(72)
                            Exit Sub
                        End If
                    Next

                    For j = 0 To dtTable1.Rows.Count - 1
                        If dtTable1.Rows.Item(j)(0) <> dtTable2.Rows.Item(j)(0) Or dtTable1.Rows.Item(j)(1) <> dtTable2.Rows.Item(j)(1) Then
                            ReportQuestion(72)
                            Exit Sub
                        End If
                    Next

                    objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(72))

                    Exit Sub

                End If

            End If

            ReportQuestion(72)

        Catch ex As Exception
            ReportQuestion(72)

        End Try

    End Sub

    Private Sub Question4()

        Try

            ' Passes only when the form with this name is currently open in Access and its
            ' RecordSource is exactly the table name, which here is the same string as the form
            ' name. Any exception counts as a failure.
            For Each objForm As access.AccessObject In objAccessApplication.CurrentProject.AllForms

                If objForm.Name = "التقييم الأول" And objForm.IsLoaded Then
                    If objAccessApplication.Forms(objForm.Name).RecordSource = "التقييم الأول" Then
                        bQuestion = True
                        Exit Sub
                    End If
                End If

            Next

            bQuestion = False

        Catch ex As Exception
            bQuestion = False

        End Try

    End Sub

    Private Sub Question5()

        Try

            ' Sub-question 74 needs an ordinary local table with this name that has exactly one
            ' field.
            For Each objTableDef As dao.TableDef In objAccessApplication.CurrentDb.TableDefs

                If objTableDef.Attributes = 0 Then
                    If objTableDef.Name = "جدولي" And objTableDef.Fields.Count = 1 Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(74))
                        Exit Sub
                    End If
                End If

            Next

            ReportQuestion(74)

        Catch ex As Exception
            ReportQuestion(74)

        End Try

    End Sub

#End Region

End Class
