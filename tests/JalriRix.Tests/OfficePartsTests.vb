Imports Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word
Imports PowerPoint = Microsoft.Office.Interop.PowerPoint
Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>
''' Office exam parts, one per program: the part's files are put in place and the part is started
''' as frmQuestion does, then graded as the candidate left it (files only opened), the candidate's
''' work is done on the Office stand-in, and the part is graded again. The program's drive paths
''' (C:\Valtezo\x) land under the working folder: the program's folder, as setup.sh made it.
''' </summary>
Public Class OfficePartsTests
    Implements IDisposable

    Private ReadOnly strOldFolder As String = Directory.GetCurrentDirectory()
    Private Shared ReadOnly arrFolders As String() = {"C:/Valtezo", "C:/كامبردج"}

    Public Sub New()
        FreshDatabase()
        Directory.SetCurrentDirectory(ProgramFolder)
        objGlobalCandidate = New Candidate
        objGlobalExam = New Exam With {.EXAM_PARTS_NO = 3}
        tblGlobalQuestionReport = New dsDataQueries.QuestionReportDataTable
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each strFolder As String In arrFolders
            Directory.Delete(strFolder, True)
        Next
        Directory.SetCurrentDirectory(strOldFolder)
    End Sub

    ''' <summary>frmQuestion's ObjectFinder looks in the entry assembly, which is the test runner here.</summary>
    Private Shared Function NewPart(ByVal intPartID As Integer) As PartsBase
        Return DirectCast(GetType(PartsBase).Assembly.CreateInstance("JalriRix.Part_" & intPartID), PartsBase)
    End Function

    ''' <summary>Clears the drive folders and copies AGCA Files\name.dat to each file row's path (as
    ''' CopyExamFiles), then StartPart.</summary>
    Private Shared Sub StartPart(ByVal intPartID As Integer)
        For Each strFolder As String In arrFolders
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
            Directory.CreateDirectory(strFolder)
        Next
        For Each row As DataRow In New dsDataQueriesTableAdapters.Que_FilesTableAdapter().GetDataByPartID(intPartID).Rows
            Dim strName As String = CStr(row("file_name")).Split("."c)(0)
            File.Copy(Path.Combine(ProgramFolder, "AGCA Files", strName & ".dat"), CStr(row("file_path")).Replace("\", "/"))
        Next
        NewPart(intPartID).StartPart(intPartID)
    End Sub

    ''' <summary>Grades the part on a new instance, as frmQuestion does: sub-question id -> right or wrong.</summary>
    Private Shared Function CorrectPart(ByVal intPartID As Integer) As Dictionary(Of Integer, Boolean)
        tblGlobalQuestionReport.Clear()
        NewPart(intPartID).CorrectPart(intPartID)
        Return tblGlobalQuestionReport.Rows.Cast(Of DataRow)().ToDictionary(
            Function(r) CInt(r("rep_sub_ques_id")), Function(r) CBool(r("rep_answer")))
    End Function

    Private Shared Function Report(ByVal intSubQuestionID As Integer) As String
        Return CStr(tblGlobalQuestionReport.Select("rep_sub_ques_id = '" & intSubQuestionID & "'")(0)("rep_ques_report"))
    End Function

    Private Shared Sub AssertAllRight(ByVal dicResult As Dictionary(Of Integer, Boolean), ByVal intFirst As Integer, ByVal intLast As Integer)
        Assert.Equal(Enumerable.Range(intFirst, intLast - intFirst + 1), dicResult.Keys.OrderBy(Function(k) k))
        Assert.All(dicResult, Sub(kv) Assert.True(kv.Value, "sub-question " & kv.Key))
        Assert.Equal(100.0, objGlobalCandidate.Can_Part_Mark)
    End Sub

    <Fact>
    Public Sub WordPartGradesTheCandidatesDocument()
        StartPart(1)
        Dim doc As Word.Document = objWordApplication.Documents.Open("C:\كامبردج\معهد النخيل للتدريب.docx")

        Dim dicBefore = CorrectPart(1)
        Assert.True(dicBefore(1))
        For intID As Integer = 2 To 6
            Assert.False(dicBefore(intID))
        Next
        Assert.Equal(10.0, objGlobalCandidate.Can_Part_Mark)
        Assert.Equal("العنوان ليس في وسط السطر.", Report(2).Trim())

        ' Last paragraph deleted, four empty lines under the title, title centred, last paragraph
        ' shadowed, saved under the new name.
        Dim lstLines = doc.Paragraphs.Cast(Of Word.Paragraph)().Select(Function(p) p.Range.Text.TrimEnd(ChrW(13))).ToList()
        lstLines.RemoveAt(lstLines.Count - 1)
        lstLines.InsertRange(1, {"", "", "", ""})
        doc.Content.Text = String.Join(vbCr, lstLines)
        doc.Paragraphs(1).Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
        doc.Paragraphs(doc.Paragraphs.Count).Range.Font.Shadow = True
        doc.SaveAs("C:\كامبردج\معهد النخيل الدولي للتدريب.docx")

        Dim dblExamMark As Double = objGlobalCandidate.Can_Mark
        AssertAllRight(CorrectPart(1), 1, 6)
        Assert.Equal(dblExamMark + 100.0 / objGlobalExam.EXAM_PARTS_NO, objGlobalCandidate.Can_Mark, 6)
    End Sub

    <Fact>
    Public Sub PowerPointPartGradesTheCandidatesPresentation()
        StartPart(19)
        Dim pres As PowerPoint.Presentation = objPowerApplication.Presentations.Open("C:\Valtezo\Northwind Institute.pptx")

        Dim dicBefore = CorrectPart(19)
        Assert.True(dicBefore(121))
        Assert.Equal(10.0, objGlobalCandidate.Can_Part_Mark)

        pres.Slides.FindBySlideID(261).Shapes("Rectangle 3").TextFrame.TextRange.Text = "4"
        For Each sld As PowerPoint.Slide In pres.Slides
            If sld.SlideID <> 256 AndAlso sld.SlideID <> 258 Then sld.HeadersFooters.SlideNumber.Visible = MsoTriState.msoTrue
        Next
        pres.SlideMaster.HeadersFooters.DisplayOnTitleSlide = MsoTriState.msoFalse
        pres.Slides.FindBySlideID(263).Delete()
        pres.Slides.FindBySlideID(264).Delete()
        pres.SaveAs("C:\Valtezo\regional office.pptx")

        AssertAllRight(CorrectPart(19), 121, 126)
    End Sub

    <Fact>
    Public Sub ExcelPartGradesTheCandidatesWorkbooks()
        StartPart(22)
        Dim dicBefore = CorrectPart(22)
        Assert.All(dicBefore, Sub(kv) Assert.False(kv.Value, "sub-question " & kv.Key))
        Assert.Equal(0.0, objGlobalCandidate.Can_Part_Mark)

        Dim wbPersonnel As Excel.Workbook = objExcelApplication.Workbooks.Open("C:\Valtezo\Personnel.xlsx")
        Dim wsJobs As Excel.Worksheet = wbPersonnel.Worksheets("job nature")
        wsJobs.Range("A1").Value = "Abu Obvedor recruit"
        wsJobs.Range("A7").Value = "Sales officer"
        wsJobs.Range("C8").Value = 50
        Dim wsMarketing As Excel.Worksheet = wbPersonnel.Worksheets("marketing")
        wsMarketing.Range("A2").Value = "Marketing Manager"
        wsMarketing.Range("B2").Value = "W"
        wsMarketing.Range("A5").Value = "Financial Manager"
        wsMarketing.Range("B5").Value = "R"
        wsMarketing.Columns.Range("A:A").ColumnWidth = 30
        ' The save check that Part_22 makes is false until the workbook is saved under that name.
        Assert.False(FileExists("c:\Valtezo\marketing models.xlsx"))
        objExcelApplication.Workbooks("Marketing Application.xlsx").SaveAs("C:\Valtezo\marketing models.xlsx")
        Assert.True(FileExists("c:\Valtezo\marketing models.xlsx"))

        AssertAllRight(CorrectPart(22), 139, 144)
        wsJobs.Range("A7").Value = "Sales Officer"
        Assert.True(CorrectPart(22)(140))

        ' A new start of the part, its folder cleared, no longer counts the earlier save.
        StartPart(22)
        Assert.False(FileExists("c:\Valtezo\marketing models.xlsx"))
    End Sub

    <Fact>
    Public Sub AccessPartGradesTheCandidatesDatabase()
        StartPart(10)
        Dim dicBefore = CorrectPart(10)
        Assert.Equal(New Integer() {56, 57, 58, 59, 60, 61, 62}, dicBefore.Keys.OrderBy(Function(k) k))
        Assert.Equal(0.0, objGlobalCandidate.Can_Part_Mark)

        ' The candidate's edits, sent to the open database through the program's OleDb stand-in
        ' (named by reflection: in this assembly the name System.Data.OleDb is ambiguous).
        Dim asmProgram = GetType(PartsBase).Assembly
        Dim cn As Object = Activator.CreateInstance(asmProgram.GetType("System.Data.OleDb.OleDbConnection"),
                                                    "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strDBPath)
        cn.Open()
        For Each strSQL As String In {
                "DELETE FROM [مكاتب أجيب] WHERE [رقم المكتب] = 9",
                "UPDATE [مكاتب أجيب] SET [الدولة] = 'روسيا' WHERE [رقم المكتب] = 1",
                "UPDATE [العلامات التجارية] SET [المدينة] = 'العقبة' WHERE [رقم العلامة] = 96",
                "CREATE TABLE [علامات تجارية] ([علامات بصدد التسجيل] SHORT)",
                "DROP TABLE [التصديق القانوني]",
                "ALTER TABLE [مكاتب الدول] RENAME TO [مكاتب الاتصال]"}
            Dim cmd As Object = Activator.CreateInstance(asmProgram.GetType("System.Data.OleDb.OleDbCommand"), strSQL)
            cmd.Connection = cn
            cmd.ExecuteNonQuery()
        Next
        cn.Close()

        AssertAllRight(CorrectPart(10), 56, 62)
    End Sub

End Class
