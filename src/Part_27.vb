' Grades one practical exam part, in which the candidate works on an Access database. It does this
' by driving Access through COM automation and by querying the file directly. StartPart opens the
' candidate's database file in a visible Access window. CorrectPart later checks the file against
' five sub-questions. Each check either adds that sub-question's mark through the base class or
' records it as wrong. All of them work on the shared strDBPath and objAccessApplication, and on
' the candidate's running mark. The part total is then scaled into the candidate's overall mark.
Imports Microsoft.Office.Interop.Access
Imports Microsoft.Office.Interop.Access.Dao
Imports System.Data.SqlClient

Public Class Part_27
    Inherits PartsBase

    ''' <summary>
    ''' Carries the result of Question4 until after Question1 to Question3 have run, so that
    ''' sub-question 176 is marked or reported in its place in the sequence.
    ''' </summary>
    Dim bQuestion As Boolean = False
    ''' <summary>
    ''' Looks up the file registered for this part, keeps its path for CorrectPart, and opens it in
    ''' a new visible Access instance for the candidate to edit.
    ''' </summary>
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objAccessApplication = New Microsoft.Office.Interop.Access.Application
        objAccessApplication.Visible = True
        Dim tblFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim drFiles() As DataRow
        Dim tblFile As DataTable = tblFiles.GetDataByPartID(intPartID)
        ' If no file row matches the part id, indexing the first row throws, and no database is
        ' opened.
        drFiles = tblFile.Select("file_part_id = " & intPartID)
        strDBPath = drFiles(0).Item("file_path")
        ' The second argument opens the database non-exclusively.
        objAccessApplication.OpenCurrentDatabase(drFiles(0).Item("file_path"), False)
    End Sub
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            ' The base call loads this part's sub-question rows; GetSubQuestionMark and
            ' ReportQuestion look marks and texts up there.
            MyBase.CorrectPart(intPartID)
            objGlobalCandidate.Can_Part_Mark = 0
            ' When CheckOpen returns False, no sub-question is checked and the part mark added
            ' below stays 0.
            Dim bCheckOpen As Boolean = CheckOpen()
            If bCheckOpen = True Then

                ' Question4 runs while the candidate's session is still open, because it needs the
                ' form to be loaded. Closing and reopening the database afterwards gives the table
                ' and query checks a fresh copy of the file.
                Question4()

                objAccessApplication.CloseCurrentDatabase()

                objAccessApplication.OpenCurrentDatabase(strDBPath, False)

                Question1()
                Question2()
                Question3()

                If bQuestion = True Then
                    objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(176))
                Else
                    ReportQuestion(176, False)
                End If
                
               
                Question5()

            End If
            ' The part mark is divided by the exam's number of parts; for example, 8 marks in an
            ' exam with 4 parts adds 2 to the overall mark.
            objGlobalCandidate.Can_Mark += (objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO)
        Catch ex As Exception
            ' For this particular HResult, all five sub-questions 173 to 177 are recorded as
            ' wrong, the part number replaces "@@@" in the warning text, and the exception is
            ' logged rather than rethrown; any other exception propagates.
            If ex.HResult = &H800706BA Then
                AgcaMessage.Show(objGlobalKeys.GetKey(81, AGCALanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)

                For i As Integer = 173 To 177
                    ReportQuestion(i, False)
                Next

                objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
            Else
                Throw ex
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a database is open in Access and its path matches strDBPath, ignoring
    ''' case.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Try
            ' With no database open, every sub-question of this part is recorded as wrong before
            ' returning False.
            If objAccessApplication.DBEngine.Workspaces(0).Databases.Count > 0 Then
                If objAccessApplication.CurrentDb.Name.ToLower() = strDBPath.ToLower() Then
                    Return True
                End If
            Else
                For i As Integer = 173 To 177
                    ReportQuestion(i, False)
                Next
                Return False
            End If
        Catch ex As Exception
            If ex.HResult = &H800706BA Then
                AgcaMessage.Show(objGlobalKeys.GetKey(81, AGCALanguage.[Nothing]).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Warning, FormStartPosition.CenterScreen, False)

                For i As Integer = 173 To 177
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
    ''' Passes when no ordinary table named "Old Valuation" remains in the database.
    ''' </summary>
    Private Sub Question1()
        Try
            For Each objTabDef As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                ' Only table definitions whose Attributes value is zero are considered, so tables
                ' that carry any attribute flags are ignored.
                If objTabDef.Attributes = 0 Then
                    If objTabDef.Name = "Old Valuation" Then
                        ReportQuestion(173, False)
                        Exit Sub
                    End If
                End If
            Next
            objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(173))
        Catch ex As Exception
            ReportQuestion(173, False)
        End Try
    End Sub
    ''' <summary>
    ''' Passes only when both valuation tables hold exactly four rows and [Valuation 2] contains
    ''' both of the two expected full-name/first-name pairs in its first two columns.
    ''' </summary>
    Private Sub Question2()
        Try
            Dim bFoundMohammad As Boolean = False
            Dim bFoundSaed As Boolean = False
            Dim DtVal1 As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [Valuation 1]")
            If Not DtVal1 Is Nothing Then
                If DtVal1.Rows.Count = 4 Then
                    Dim DtVal2 As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [Valuation 2]")
                    If Not DtVal2 Is Nothing Then
                        If DtVal2.Rows.Count = 4 Then
                            ' Each pair is matched on its own row; if either pair is absent, or
                            ' either table is missing or has a different row count, the
                            ' sub-question is reported wrong.
                            For Each dr As DataRow In DtVal2.Rows
                                If CheckNull(dr.Item(0)) = "Daniel Porter" And CheckNull(dr.Item(1)) = "Daniel" Then
                                    bFoundMohammad = True
                                ElseIf CheckNull(dr.Item(0)) = "Daniel Hayes" And CheckNull(dr.Item(1)) = "Daniel" Then
                                    bFoundSaed = True
                                End If
                            Next
                        End If
                    End If
                End If
            End If

            If bFoundMohammad = True And bFoundSaed = True Then
                objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(174))
            Else
                ReportQuestion(174, False)
            End If
        Catch ex As Exception
            ReportQuestion(174, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the [First Inquiry] query returns the same data as the first-name and surname
    ''' columns of [Valuation 1].
    ''' </summary>
    Private Sub Question3()
        Dim DtInq As DataTable, DtTab As DataTable
        Try
            DtInq = AccessExecuteSQLNewOffice(strDBPath, "select * from [First Inquiry]")

            DtTab = AccessExecuteSQLNewOffice(strDBPath, "SELECT [Valuation 1].[First Name], [Valuation 1].[Surname] FROM [Valuation 1]")

            If Not DtTab Is Nothing And Not DtInq Is Nothing Then
                ' Row and column counts must be equal first; for example, an inquiry that returns
                ' a third column fails at this point.
                If DtTab.Rows.Count = DtInq.Rows.Count And DtTab.Columns.Count = DtInq.Columns.Count Then
                    For iColumn As Integer = 0 To DtTab.Columns.Count - 1
                        If DtTab.Columns(iColumn).ColumnName <> DtInq.Columns(iColumn).ColumnName Then
                            ReportQuestion(175, False)
                            Exit Sub
                        End If
                    Next
                    For iRow As Integer = 0 To DtTab.Rows.Count - 1
                        ' Rows are compared by position, so the query must return the rows in the
                        ' same order as the table, and not just the same set of rows.
                        If DtTab.Rows(iRow).Item(0) <> DtInq.Rows(iRow).Item(0) Or DtTab.Rows(iRow).Item(1) <> DtInq.Rows(iRow).Item(1) Then
                            ReportQuestion(175, False)
                            Exit Sub
                        End If
                    Next

                    objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(175))

                Else
                    ReportQuestion(175, False)
                End If
            Else
                ReportQuestion(175, False)
            End If
        Catch ex As Exception
            ReportQuestion(175, False)
        End Try
    End Sub
    ''' <summary>
    ''' Sets bQuestion when a form named "Valuation 1" is currently open and bound to the table of
    ''' the same name; any automation error counts as not found.
    ''' </summary>
    Private Sub Question4()
        Try
            Dim bFoundForm1 As Boolean
            
            For Each obj As AccessObject In objAccessApplication.CurrentProject.AllForms
                If obj.Name = "Valuation 1" And obj.IsLoaded() = True Then
                    If objAccessApplication.Forms.Item(obj.Name).RecordSource = "Valuation 1" Then
                        bFoundForm1 = True
                        Exit For
                    End If
                End If
            Next
            If bFoundForm1 = True Then
                bQuestion = True
            Else
                bQuestion = False
            End If
        Catch ex As Exception
            bQuestion = False
        End Try
    End Sub
    ''' <summary>
    ''' Passes when an ordinary table named "My Table" exists with exactly one field.
    ''' </summary>
    Private Sub Question5()
        Try
            For Each objTabDef As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If objTabDef.Attributes = 0 Then
                    If objTabDef.Name = "My Table" And objTabDef.Fields.Count = 1 Then
                        objGlobalCandidate.Can_Part_Mark += CInt(MyBase.GetSubQuestionMark(177))
                        Exit Sub
                    End If
                End If
            Next
            ReportQuestion(177, False)
        Catch ex As Exception
            ReportQuestion(177, False)
        End Try
    End Sub
   
End Class
