' Module-wide state shared by the forms and classes: the current center, candidate and exam, the
' result tables, the CCT ID, the encoder instance, and the current exam kind and Office version.
' Exam and ExamForms read objGlobalCenter, objGlobalTextCompr and objGlobalCurrentExam from here,
' so these must be set before those classes run. The module also checks that every question file
' of the exam parts is on disk, and maps the loaded exam's ID to its exam kind.
Imports AgcaFile2

Module GlobalDeclarations

    Public objGlobalCenter As Center

    Public objGlobalCandidate As Candidate
    Public objGlobalExam As Exam

    Public tblGlobalCanExams As DataTable
    Public tblGlobalQuestionReport As DataTable
    Public tblGlobalQuestionReportInfo As DataTable
    Public strGlobalCCTID As String

    Public objGlobalTextCompr As New AgcaFile2.AgcaFile2
    Public objGlobalKeys As New AGCAkeys
    Public intPartNumber As Int32 = 0
    Public objGlobalCurrentExam As AGCAExams
    Public strGlobalOutlookDNS As String
    Public strGlobalInternetDNS As String
    Public objGlobalCurrentOfficeVersion As OfficeVersion
    Public objUnhandledExceptionRegister As New UnhandledExceptionRegister


    ''' <summary>
    ''' The values follow the Office major version numbers, which is why 13 is absent.
    ''' </summary>
    Public Enum OfficeVersion
        OfficeXP = 10
        Office2003 = 11
        Office2007 = 12
        Office2010 = 14
    End Enum

    ''' <summary>
    ''' Returns False at the first part whose files are incomplete and True otherwise, including for
    ''' an empty list; the list itself is not changed.
    ''' </summary>
    Public Function GlobalCheckExamFiles(ByRef arrList As ArrayList) As Boolean
        For Each mInteger As Integer In arrList
            If CheckPartFiles(mInteger) = False Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' For each question file of the part, the name up to its first dot is reused for two required
    ''' files in the AGCA Files folder beside the executable; for example, q12.xls needs both
    ''' q12.dat and q12.jar. A part with no file rows passes.
    ''' </summary>
    Private Function CheckPartFiles(ByVal intPartID As Integer) As Boolean
        Dim adpQuestionFile As New dsDataQueriesTableAdapters.Que_FilesTableAdapter
        Dim tblQuestionFileData As DataTable = adpQuestionFile.GetDataByPartID(intPartID)
        For Each questionfiles As DataRow In tblQuestionFileData.Rows
            Dim stringlist As String() = CType(questionfiles("file_name"), String).Split(".")

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\AGCA Files\" & stringlist(0) & ".dat") = False Or My.Computer.FileSystem.FileExists(Application.StartupPath & "\AGCA Files\" & stringlist(0) & ".jar") = False Then

                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' objGlobalExam must already be loaded. IDs are grouped in pairs per exam kind, and an ID
    ''' outside the listed ones, such as 2 or 14, leaves objGlobalCurrentExam at its previous value.
    ''' </summary>
    Public Sub GlobalSetCurrentExam()

        'Globalexammode -> 1,2,3,4 ->>office those numbers are fixed and we hardly
        'used in some functions 
        Select Case objGlobalExam.EXAM_ID
            Case 1, 7
                objGlobalCurrentExam = AGCAExams.Excel

            Case 3, 8
                objGlobalCurrentExam = AGCAExams.Word

            Case 4, 16
                objGlobalCurrentExam = AGCAExams.Internet

            Case 5, 9
                objGlobalCurrentExam = AGCAExams.Access

            Case 6, 10
                objGlobalCurrentExam = AGCAExams.PowerPoint

            Case 11, 12
                objGlobalCurrentExam = AGCAExams.Windows
            Case 13, 15
                objGlobalCurrentExam = AGCAExams.IT

        End Select
    End Sub

End Module
