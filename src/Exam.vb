' Represents one exam record. The constructor that takes an exam ID queries the Exam_Exams_Info
' table adapter, copies the first returned row into private fields through Populate, and then
' writes a status entry for the given CCT ID into the center's remote database. The properties
' expose those fields, with the level ID read-only, and the nested Fields class supplies the
' column names Populate reads. Loading relies on module-level state from GlobalDeclarations:
' objGlobalCenter must already hold the center's IP and key, objGlobalTextCompr does the encoding,
' and objGlobalExam is cleared when no row matches.
Imports AgcaFile2

Public Class Exam

    Private intExamID As Integer
    Private strExamEnglishName, strExamArabicName As String
    Private intExamPassMark As Integer
    Private intExamTimeDuration As Language
    Private intExamPartsNo As Integer
    Private intExamLvlID As Integer
    Private bolIsTestedExam As Integer


    Private Sub InitialData()

        Dim strTableInfo As String = "Exam_Exams_Info"

    End Sub

    Public Sub New()
        InitialData()
    End Sub

    ''' <summary>
    ''' Runs the full load-and-status path, so constructing with an ID also writes to the remote
    ''' center database whenever that database file is reachable.
    ''' </summary>
    Public Sub New(ByVal intExamID As Integer, ByVal strCctID As String)
        InitialData()
        FillDataRow(intExamID, strCctID)
    End Sub

    Public Property EXAM_ID() As Integer
        Get
            Return intExamID
        End Get
        Set(ByVal intnewValue As Integer)
            intExamID = intnewValue
        End Set
    End Property

    Public Property EXAM_ENGLISH_NAME() As String
        Get
            Return strExamEnglishName
        End Get
        Set(ByVal strnewValue As String)
            strExamEnglishName = strnewValue
        End Set
    End Property

    Public Property EXAM_ARABIC_NAME() As String
        Get
            Return strExamArabicName
        End Get
        Set(ByVal strnewValue As String)
            strExamArabicName = strnewValue
        End Set
    End Property

    Public Property EXAM_PASS_MARK() As Integer
        Get
            Return intExamPassMark
        End Get
        Set(ByVal intnewValue As Integer)
            intExamPassMark = intnewValue
        End Set
    End Property

    Public Property EXAM_TIME_DURATION() As Integer
        Get
            Return intExamTimeDuration
        End Get
        Set(ByVal intnewValue As Integer)
            intExamTimeDuration = intnewValue
        End Set
    End Property

    Public Property EXAM_PARTS_NO() As Integer
        Get
            Return intExamPartsNo
        End Get
        Set(ByVal intnewValue As Integer)
            intExamPartsNo = intnewValue
        End Set
    End Property

    ''' <summary>
    ''' Exposed read-only and as a String, so the integer loaded by Populate comes back as text,
    ''' e.g. 3 becomes "3"; only Populate can change it.
    ''' </summary>
    Public ReadOnly Property EXAM_LVL_ID() As String
        Get
            Return intExamLvlID
        End Get
    End Property

    Public Property IS_TESTED_EXAM() As Boolean
        Get
            Return bolIsTestedExam
        End Get
        Set(ByVal bolNewValue As Boolean)
            bolIsTestedExam = bolNewValue
        End Set
    End Property

    ''' <summary>
    ''' Copies one row into the fields by the Fields column names and returns the same row. Text
    ''' columns are concatenated onto an empty string, so a DBNull becomes "". Numeric columns go
    ''' through CInt, which raises on DBNull. IS_TESTED_EXAM is reset to False on every load rather
    ''' than read from the row.
    ''' </summary>
    Protected Function Populate(ByVal oDr As DataRow) As DataRow
        intExamID = CInt(oDr(Fields.EXAM_ID))
        strExamEnglishName = "" & oDr(Fields.EXAM_ENGLISH_NAME)
        strExamArabicName = "" & oDr(Fields.EXAM_ARABIC_NAME)
        intExamPassMark = CInt(oDr(Fields.EXAM_PASS_MARK))
        intExamTimeDuration = CInt(oDr(Fields.EXAM_TIME_DURATION))
        intExamPartsNo = CInt(oDr(Fields.EXAM_PARTS_NO))
        intExamLvlID = CInt(oDr(Fields.EXAM_LVL_ID))
        bolIsTestedExam = False
        Return oDr
    End Function

    Private Sub FillDataRow(ByVal intTempExamID As Integer, ByVal strCctID As String)
        Dim adpExam As New dsDataQueriesTableAdapters.Exam_Exams_InfoTableAdapter
        ' Only the first row is used if the query returns several; with none, the shared
        ' objGlobalExam reference is cleared and no status update is made.
        Dim tblExam As DataTable = adpExam.GetDataByID(intTempExamID)
        If tblExam.Rows.Count = 0 Then
            objGlobalExam = Nothing
        Else
            Populate(tblExam.Rows(0))
            UpdateExamStatus(strCctID)
        End If
    End Sub

    Private Sub UpdateExamStatus(ByVal strCctID As String)
        ' to update the exam status in table 4
        Dim strTempAgcaServer As String
        Dim strTempSqlDelete As String
        Dim strTempTime, strStatus As String

        ' The status write happens only when the center's database file is visible on the share
        ' named by its IP; otherwise the method returns without doing anything.
        If My.Computer.FileSystem.FileExists("\\" & objGlobalCenter.CEN_IP & "\AGCAdata\agcaDB.mdb") Then
            'db is found..
            strStatus = objGlobalTextCompr.Encode("2", objGlobalCenter.CEN_KEY)
            strTempTime = objGlobalTextCompr.Encode(Now.ToShortTimeString, objGlobalCenter.CEN_KEY)
            ' The connection string setting carries the placeholder @@@@, which is replaced with
            ' the center IP so one setting serves any center.
            strTempAgcaServer = My.Settings.Agca_Server_con.Replace("@@@@", objGlobalCenter.CEN_IP)
            ' Each value is quoted with its single quotes doubled so it stays inside its SQL
            ' literal; rows are matched on A194701 equal to the CCT ID, and zero or several rows
            ' may be updated.
            strTempSqlDelete = "UPDATE table4 SET A194705 ='" & Replace(strStatus, "'", "''") & "', A194707 ='" & Replace(strTempTime, "'", "''") & "' WHERE A194701 = '" & Replace(strCctID, "'", "''") & "'"
            AGCA.DataAccessLayer.DBClass.ExecuteNoneQuery(strTempSqlDelete, strTempAgcaServer)
        End If
    End Sub

    ''' <summary>
    ''' Column names Populate uses to index the DataRow; they must match the columns returned by
    ''' GetDataByID.
    ''' </summary>
    Public Class Fields

        Public Const EXAM_ID As String = "exam_id"
        Public Const EXAM_ENGLISH_NAME As String = "exam_english_name"
        Public Const EXAM_ARABIC_NAME As String = "exam_arabic_name"
        Public Const EXAM_PASS_MARK As String = "exam_pass_mark"
        Public Const EXAM_TIME_DURATION As String = "exam_time_duration"
        Public Const EXAM_PARTS_NO As String = "exam_parts_no"
        Public Const EXAM_LVL_ID As String = "exam_lvl_id"

    End Class

End Class
