''' <summary>
''' Holds one candidate's identity, credentials, language, level and marks as plain properties. The
''' four-argument constructor fills the fields from its arguments and then builds the candidate's
''' exam list for the given level. That list is stored in the shared tblGlobalCanExams table rather
''' than on the instance. Other code reads CAN_Language from the global candidate object to choose
''' Arabic or English text.
''' </summary>
Public Class Candidate

#Region " Data Members "

    Private intCanID As Integer
    Private strCanCode As String
    Private strCanName As String
    Private strCanPassword As String
    Private intCanLanguage As Language
    Private intCanLevel As Level
    Private strCanKey As String
    Private dblCanPartMark As Double
    Private dblCanMark As Double

#End Region


    ''' <summary>
    ''' Only declares a local string; no field is changed, so both constructors rely on default
    ''' field values before Populate runs.
    ''' </summary>
    Private Sub InitialData()

        Dim strTemp As String = ""

    End Sub

    Public Sub New()

        InitialData()
    End Sub

    ''' <summary>
    ''' Order matters: Populate sets the fields first, then GetCanExams rebuilds the global exam
    ''' table, replacing any table built for an earlier candidate.
    ''' </summary>
    Public Sub New(ByVal strCanCode As String, ByVal strCanPassword As String, ByVal CanLang As Language, ByVal canLevel As Level)
        InitialData()
        Populate(strCanCode, strCanPassword, CanLang, canLevel)
        GetCanExams(canLevel)
    End Sub


#Region "Properties"
    Public Property CAN_ID() As Integer
        Get
            Return intCanID
        End Get
        Set(ByVal Value As Integer)
            intCanID = Value
        End Set
    End Property

    Public Property CAN_Code() As String
        Get
            Return strCanCode
        End Get
        Set(ByVal Value As String)
            strCanCode = Value
        End Set
    End Property

    Public Property CAN_Name() As String
        Get
            Return strCanName
        End Get
        Set(ByVal Value As String)
            strCanName = Value
        End Set
    End Property

    Public Property CAN_Password() As String
        Get
            Return strCanPassword
        End Get
        Set(ByVal Value As String)
            strCanPassword = Value
        End Set
    End Property

    Public Property CAN_Language() As Language
        Get
            Return intCanLanguage
        End Get
        Set(ByVal Value As Language)
            intCanLanguage = Value
        End Set
    End Property

    Public Property CAN_Level() As Level
        Get
            Return intCanLevel
        End Get
        Set(ByVal Value As Level)
            intCanLevel = Value
        End Set
    End Property

    Public Property CAN_Key() As String
        Get
            Return strCanKey
        End Get
        Set(ByVal Value As String)
            strCanKey = Value
        End Set
    End Property

    Public Property Can_Part_Mark() As Double
        Get
            Return dblCanPartMark
        End Get
        Set(ByVal Value As Double)
            dblCanPartMark = Value
        End Set
    End Property

    Public Property Can_Mark() As Double
        Get
            Return dblCanMark
        End Get
        Set(ByVal Value As Double)
            dblCanMark = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The ID is set to -1 and the name is copied from the code, so both stay placeholders until
    ''' set through their properties. The mark is reset to zero, while the part mark and key keep
    ''' whatever value they already had.
    ''' </summary>
    Protected Overloads Sub Populate(ByVal strTempCanCode As String, ByVal strTempCanPassword As String, ByVal CanLang As Language, ByVal canLevel As Level)

        intCanID = -1
        strCanCode = strTempCanCode
        strCanName = strTempCanCode
        strCanPassword = strTempCanPassword
        intCanLanguage = CanLang
        intCanLevel = canLevel
        dblCanMark = 0.0

    End Sub

    ''' <summary>
    ''' Exam type 1 is the default and Foundation switches it to 2; every other level keeps type 1.
    ''' </summary>
    Private Sub GetCanExams(ByVal CanLevel As Level)

        Dim dtExams As New dsDataQueries.CanExamsDataTable
        Dim exCanExam As dsDataQueries.CanExamsRow
        Dim dtExamsAdapter As New dsDataQueriesTableAdapters.Exam_Exams_InfoTableAdapter


        Dim tblCanExams As DataTable

        Const EXAMTYPE_LISTING As Integer = 1
        Dim intCurrentExamType As Integer = EXAMTYPE_LISTING

        If (CanLevel = Level.Foundation) Then
            intCurrentExamType = 2
        End If

        tblCanExams = dtExamsAdapter.GetDataByLevel(intCurrentExamType)


        ' One exam row is added for each exam returned for the type. Only the exam_id column
        ' varies per row; the other columns get fixed string values.
        For Each row As DataRow In tblCanExams.Rows
            exCanExam = dtExams.NewRow()
            exCanExam.A194701 = "194701"
            exCanExam.A194702 = "100001"
            exCanExam.A194703 = row.Item("exam_id")
            exCanExam.A194704 = "3"
            exCanExam.A194705 = "1"
            exCanExam.A194706 = "0"
            ' The current time is stored as text in the machine's current culture format.
            exCanExam.A194707 = Now.ToString
            exCanExam.A194708 = "0"
            exCanExam.A194709 = "0"
            dtExams.Rows.Add(exCanExam)
        Next
        ' The newly built table replaces the global one wholesale instead of being merged into it.
        tblGlobalCanExams = dtExams
    End Sub

End Class
