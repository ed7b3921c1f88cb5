' Grades an exam part in which the candidate edits an Access database, covering sub-questions 159
' to 165. StartPart starts a visible Access instance and opens the file registered for the part.
' CorrectPart later inspects that same instance and file. The shared state is objAccessApplication
' and strDBPath, so StartPart must run before CorrectPart. The part mark is built up from zero by
' five question checks, each of which either adds a sub-question mark or reports it failed, and is
' then averaged into the candidate's overall mark.
Imports Microsoft.Office.Interop


Public Class Part_25
    Inherits PartsBase
#Region "Start Part"
    ''' <summary>
    ''' The first row matching the part id supplies the path; if the query returns no row, indexing
    ''' drSelectFile(0) throws.
    ''' </summary>
    Public Overrides Sub StartPart(ByVal intPartID As Integer)
        objAccessApplication = New Access.Application
        objAccessApplication.Visible = True

        Dim drSelectFile As DataRow()

        Dim taFiles As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim dtFiles As DataTable

        dtFiles = taFiles.GetDataByPartID(intPartID)

        drSelectFile = dtFiles.Select("file_part_id = " & intPartID)

        ' Kept in strDBPath so CheckOpen can compare it with the database Access has open, and so
        ' the SQL checks read the same file.
        strDBPath = drSelectFile(0).Item("file_path")

        objAccessApplication.OpenCurrentDatabase(drSelectFile(0).Item("file_path"))
    End Sub
#End Region

#Region "Correct Part"
    Public Overrides Sub CorrectPart(ByVal intPartID As Integer)
        Try
            MyBase.CorrectPart(intPartID)
            ' Reset before the checks because every question method adds to Can_Part_Mark rather
            ' than assigning it.
            objGlobalCandidate.Can_Part_Mark = 0
            ' The question checks run only when CheckOpen passes; when it fails it has already
            ' reported all seven sub-questions, and the zero part mark is still averaged in below.
            Select Case CheckOpen()
                Case True
                    Question1()
                    Question2()
                    Question3()
                    Question4()
                    Question5()
            End Select
            ' Example: a part mark of 10 in an exam with 5 parts adds 10 / 5 = 2 to Can_Mark.
            objGlobalCandidate.Can_Mark += objGlobalCandidate.Can_Part_Mark / objGlobalExam.EXAM_PARTS_NO
        Catch ex As Exception
            Select Case ex.HResult
                ' The match is on the HRESULT, so any other error goes to Case Else
                ' and is rethrown. This case means the Access instance can no longer be reached,
                ' so all seven sub-questions, 159 to 165, are reported failed.
                Case &H800706BA
                    TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    For i As Integer = 159 To 165
                        ReportQuestion(i, False)
                    Next
                    objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                Case Else
                    Throw ex
            End Select

        End Try
    End Sub
#End Region

#Region "Open Database Checking"
    ''' <summary>
    ''' Returns True only when the first workspace has at least one open database and the current
    ''' database's name matches strDBPath. Every other outcome reports 159 to 165 failed and returns
    ''' False, except errors other than the lost-connection HRESULT, which propagate to CorrectPart.
    ''' </summary>
    Private Function CheckOpen() As Boolean
        Try
            If objAccessApplication.DBEngine.Workspaces(0).Databases.Count > 0 Then
                ' Both sides are lower-cased, so paths that differ only in letter case count as
                ' the same file.
                Select Case objAccessApplication.CurrentDb.Name.ToLower = LCase(strDBPath)
                    Case True
                        Return True
                    Case Else
                        For i As Integer = 159 To 165
                            ReportQuestion(i, False)
                        Next
                        Return False
                End Select
            Else
                For i As Integer = 159 To 165
                    ReportQuestion(i, False)
                Next
                Return False
            End If
        Catch ex As Exception
            Select Case ex.HResult
                Case &H800706BA
                    TorvatecMessage.Show(objGlobalKeys.GetKey(81).Replace("@@@", intPartNumber), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    For i As Integer = 159 To 165
                        ReportQuestion(i, False)
                    Next

                    objUnhandledExceptionRegister.UnhandledExceptionWrite(ex)
                    Return False
                Case Else
                    Throw ex
            End Select

        End Try
    End Function
#End Region

#Region "Check Question 1 (159,160)"
    ''' <summary>
    ''' Sub-question 159 passes when the table can be read and no row has 9 in its first column or
    ''' "Kuwait" in its second; any such row clears booCheckOffices. Sub-question 160 passes when
    ''' some row has 1 and "Russia". An empty table, or one with fewer than two columns, still sets
    ''' booCheckTable but skips the loop, so 159 passes and 160 fails.
    ''' </summary>
    Private Sub Question1()
        Try
            Dim booCheckOffices As Boolean = True
            Dim booCheckRussia As Boolean = False
            Dim booCheckTable As Boolean = False


            Dim SelectedTable As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [AGIP Offices]")
            If Not SelectedTable Is Nothing Then
                booCheckTable = True
                If SelectedTable.Rows.Count > 0 And SelectedTable.Columns.Count >= 2 Then
                    For Each SelectedRows As DataRow In SelectedTable.Rows
                        If CheckNull(SelectedRows(0)) = 9 Or CheckNull(SelectedRows(1)) = "Kuwait" Then
                            booCheckOffices = False
                        End If
                        If CheckNull(SelectedRows(0)) = 1 And CheckNull(SelectedRows(1)) = "Russia" Then
                            booCheckRussia = True
                        End If
                    Next
                End If
            End If

            If booCheckOffices And booCheckTable Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(159))
            Else
                ReportQuestion(159, False)
            End If

            If booCheckRussia And booCheckTable Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(160))
            Else
                ReportQuestion(160, False)
            End If
        Catch ex As Exception
            ReportQuestion(159, False)
            ReportQuestion(160, False)
        End Try
    End Sub
#End Region

#Region "Check Question 2 (161)"
    ''' <summary>
    ''' Only the first row is examined, and the table must have exactly four columns. The row must
    ''' hold 96, "Cola", "Aqaba" and "2536" in that order.
    ''' </summary>
    Private Sub Question2()
        Try
            Dim SelectedTable As DataTable = AccessExecuteSQLNewOffice(strDBPath, "select * from [Trademarks]")
            If Not SelectedTable Is Nothing Then
                If SelectedTable.Rows.Count > 0 And SelectedTable.Columns.Count = 4 Then
                    Dim filerows As DataRow = SelectedTable.Rows(0)
                    If CheckNull(filerows(0)) = 96 And CheckNull(filerows(1)) = "Cola" And CheckNull(filerows(2)) = "Aqaba" And CheckNull(filerows(3)) = "2536" Then
                        objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(161))
                        ' Leaving here skips the failure report below, so a passing answer is
                        ' never reported failed as well.
                        Exit Sub
                    End If
                End If
            End If
            ReportQuestion(161, False)
        Catch ex As Exception
            ReportQuestion(161, False)
        End Try
    End Sub
#End Region

#Region "Check Question 3 (162,163)"
    Private Sub Question3()
        Try
            Dim booCheckTable As Boolean = False
            Dim booCheckField As Boolean = False
            ' Only tables whose Attributes are zero are considered, which skips tables carrying
            ' any DAO attribute flag, such as system tables.
            For Each tdf As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If tdf.Attributes = 0 Then
                    If tdf.Name = "Foreign Trademarks" Then
                        booCheckTable = True
                        ' Sub-question 162 needs the table to have a single field whose name, size
                        ' and type code all match exactly, while sub-question 163 needs only the
                        ' table to exist.
                        If tdf.Fields.Count = 1 And tdf.Fields.Item(0).Name = "trademarks under registration" And tdf.Fields.Item(0).Size = 2 And tdf.Fields.Item(0).Type = 3 Then
                            booCheckField = True
                        End If
                        Exit For
                    End If
                End If
            Next
            If booCheckField Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(162))
            Else
                ReportQuestion(162, False)
            End If
            If booCheckTable Then
                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(163))
            Else
                ReportQuestion(163, False)
            End If

        Catch ex As Exception
            ReportQuestion(162, False)
            ReportQuestion(163, False)
        End Try
    End Sub
#End Region

#Region "Check Question 4 (164)"
    ''' <summary>
    ''' The logic is inverted here: sub-question 164 passes only when no plain table named
    ''' "Legalization" remains. The mark is added only after the whole loop finds no match.
    ''' </summary>
    Private Sub Question4()
        Try
            For Each tdf As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If tdf.Attributes = 0 Then
                    If tdf.Name = "Legalization" Then
                        ReportQuestion(164, False)
                        Exit Sub
                    End If
                End If
            Next
            objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(164))
        Catch ex As Exception
            ReportQuestion(164, False)
        End Try
    End Sub
#End Region

#Region "Check Question 5 (165)"
    ''' <summary>
    ''' Sub-question 165 fails at once if "Countries Offices" still exists. Otherwise it passes only
    ''' when "Correspondence Offices" exists with exactly two fields. Only the first of those fields
    ''' is checked for its name, type code 4 and size 4.
    ''' </summary>
    Private Sub Question5()
        Try
            For Each tdf As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If tdf.Attributes = 0 Then
                    If tdf.Name = "Countries Offices" Then
                        ReportQuestion(165, False)
                        Exit Sub
                    End If
                End If
            Next

            For Each tdf As dao.TableDef In objAccessApplication.CurrentDb.TableDefs
                If tdf.Attributes = 0 Then
                    If tdf.Name = "Correspondence Offices" Then
                        If tdf.Fields.Count = 2 Then
                            If tdf.Fields.Item(0).Name = "Office Number" And tdf.Fields.Item(0).Type = 4 And tdf.Fields.Item(0).Size = 4 Then
                                objGlobalCandidate.Can_Part_Mark += CInt(GetSubQuestionMark(165))
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next
            ' Reached when "Correspondence Offices" is missing or its fields do not match.
            ReportQuestion(165, False)
        Catch ex As Exception
            ReportQuestion(165, False)
        End Try
    End Sub
#End Region
End Class
