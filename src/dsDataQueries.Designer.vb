'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDataQueries"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class dsDataQueries
    Inherits Global.System.Data.DataSet

    Private tableCen_CenterInfo As Cen_CenterInfoDataTable

    Private tableExam_Exams_Info As Exam_Exams_InfoDataTable

    Private tableExam_History As Exam_HistoryDataTable

    Private tableExam_Language As Exam_LanguageDataTable

    Private tableExam_levels As Exam_levelsDataTable

    Private tableExam_Part_Levels As Exam_Part_LevelsDataTable

    Private tableExam_parts As Exam_partsDataTable

    Private tableQue_Files As Que_FilesDataTable

    Private tableQue_Questions As Que_QuestionsDataTable

    Private tableExam_Keys As Exam_KeysDataTable

    Private tableQue_Sub_Question As Que_Sub_QuestionDataTable

    Private tableQue_IT_Questions As Que_IT_QuestionsDataTable

    Private tableCandidateLocalMark As CandidateLocalMarkDataTable

    Private tableQuestionReportInfo As QuestionReportInfoDataTable

    Private tableQuestionReport As QuestionReportDataTable

    Private tableBug_report As Bug_reportDataTable

    Private tableCanExams As CanExamsDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
  Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Cen_CenterInfo")) Is Nothing) Then
                MyBase.Tables.Add(New Cen_CenterInfoDataTable(ds.Tables("Cen_CenterInfo")))
            End If
            If (Not (ds.Tables("Exam_Exams_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_Exams_InfoDataTable(ds.Tables("Exam_Exams_Info")))
            End If
            If (Not (ds.Tables("Exam_History")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_HistoryDataTable(ds.Tables("Exam_History")))
            End If
            If (Not (ds.Tables("Exam_Language")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_LanguageDataTable(ds.Tables("Exam_Language")))
            End If
            If (Not (ds.Tables("Exam_levels")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_levelsDataTable(ds.Tables("Exam_levels")))
            End If
            If (Not (ds.Tables("Exam_Part_Levels")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_Part_LevelsDataTable(ds.Tables("Exam_Part_Levels")))
            End If
            If (Not (ds.Tables("Exam_parts")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_partsDataTable(ds.Tables("Exam_parts")))
            End If
            If (Not (ds.Tables("Que_Files")) Is Nothing) Then
                MyBase.Tables.Add(New Que_FilesDataTable(ds.Tables("Que_Files")))
            End If
            If (Not (ds.Tables("Que_Questions")) Is Nothing) Then
                MyBase.Tables.Add(New Que_QuestionsDataTable(ds.Tables("Que_Questions")))
            End If
            If (Not (ds.Tables("Exam_Keys")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_KeysDataTable(ds.Tables("Exam_Keys")))
            End If
            If (Not (ds.Tables("Que_Sub_Question")) Is Nothing) Then
                MyBase.Tables.Add(New Que_Sub_QuestionDataTable(ds.Tables("Que_Sub_Question")))
            End If
            If (Not (ds.Tables("Que_IT_Questions")) Is Nothing) Then
                MyBase.Tables.Add(New Que_IT_QuestionsDataTable(ds.Tables("Que_IT_Questions")))
            End If
            If (Not (ds.Tables("CandidateLocalMark")) Is Nothing) Then
                MyBase.Tables.Add(New CandidateLocalMarkDataTable(ds.Tables("CandidateLocalMark")))
            End If
            If (Not (ds.Tables("QuestionReportInfo")) Is Nothing) Then
                MyBase.Tables.Add(New QuestionReportInfoDataTable(ds.Tables("QuestionReportInfo")))
            End If
            If (Not (ds.Tables("QuestionReport")) Is Nothing) Then
                MyBase.Tables.Add(New QuestionReportDataTable(ds.Tables("QuestionReport")))
            End If
            If (Not (ds.Tables("Bug_report")) Is Nothing) Then
                MyBase.Tables.Add(New Bug_reportDataTable(ds.Tables("Bug_report")))
            End If
            If (Not (ds.Tables("CanExams")) Is Nothing) Then
                MyBase.Tables.Add(New CanExamsDataTable(ds.Tables("CanExams")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Cen_CenterInfo() As Cen_CenterInfoDataTable
        Get
            Return Me.tableCen_CenterInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Exam_Exams_Info() As Exam_Exams_InfoDataTable
        Get
            Return Me.tableExam_Exams_Info
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Exam_History() As Exam_HistoryDataTable
        Get
            Return Me.tableExam_History
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Exam_Language() As Exam_LanguageDataTable
        Get
            Return Me.tableExam_Language
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Exam_levels() As Exam_levelsDataTable
        Get
            Return Me.tableExam_levels
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Exam_Part_Levels() As Exam_Part_LevelsDataTable
        Get
            Return Me.tableExam_Part_Levels
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Exam_parts() As Exam_partsDataTable
        Get
            Return Me.tableExam_parts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Que_Files() As Que_FilesDataTable
        Get
            Return Me.tableQue_Files
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Que_Questions() As Que_QuestionsDataTable
        Get
            Return Me.tableQue_Questions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Exam_Keys() As Exam_KeysDataTable
        Get
            Return Me.tableExam_Keys
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Que_Sub_Question() As Que_Sub_QuestionDataTable
        Get
            Return Me.tableQue_Sub_Question
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Que_IT_Questions() As Que_IT_QuestionsDataTable
        Get
            Return Me.tableQue_IT_Questions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CandidateLocalMark() As CandidateLocalMarkDataTable
        Get
            Return Me.tableCandidateLocalMark
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property QuestionReportInfo() As QuestionReportInfoDataTable
        Get
            Return Me.tableQuestionReportInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property QuestionReport() As QuestionReportDataTable
        Get
            Return Me.tableQuestionReport
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Bug_report() As Bug_reportDataTable
        Get
            Return Me.tableBug_report
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CanExams() As CanExamsDataTable
        Get
            Return Me.tableCanExams
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
     Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDataQueries = CType(MyBase.Clone, dsDataQueries)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Cen_CenterInfo")) Is Nothing) Then
                MyBase.Tables.Add(New Cen_CenterInfoDataTable(ds.Tables("Cen_CenterInfo")))
            End If
            If (Not (ds.Tables("Exam_Exams_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_Exams_InfoDataTable(ds.Tables("Exam_Exams_Info")))
            End If
            If (Not (ds.Tables("Exam_History")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_HistoryDataTable(ds.Tables("Exam_History")))
            End If
            If (Not (ds.Tables("Exam_Language")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_LanguageDataTable(ds.Tables("Exam_Language")))
            End If
            If (Not (ds.Tables("Exam_levels")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_levelsDataTable(ds.Tables("Exam_levels")))
            End If
            If (Not (ds.Tables("Exam_Part_Levels")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_Part_LevelsDataTable(ds.Tables("Exam_Part_Levels")))
            End If
            If (Not (ds.Tables("Exam_parts")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_partsDataTable(ds.Tables("Exam_parts")))
            End If
            If (Not (ds.Tables("Que_Files")) Is Nothing) Then
                MyBase.Tables.Add(New Que_FilesDataTable(ds.Tables("Que_Files")))
            End If
            If (Not (ds.Tables("Que_Questions")) Is Nothing) Then
                MyBase.Tables.Add(New Que_QuestionsDataTable(ds.Tables("Que_Questions")))
            End If
            If (Not (ds.Tables("Exam_Keys")) Is Nothing) Then
                MyBase.Tables.Add(New Exam_KeysDataTable(ds.Tables("Exam_Keys")))
            End If
            If (Not (ds.Tables("Que_Sub_Question")) Is Nothing) Then
                MyBase.Tables.Add(New Que_Sub_QuestionDataTable(ds.Tables("Que_Sub_Question")))
            End If
            If (Not (ds.Tables("Que_IT_Questions")) Is Nothing) Then
                MyBase.Tables.Add(New Que_IT_QuestionsDataTable(ds.Tables("Que_IT_Questions")))
            End If
            If (Not (ds.Tables("CandidateLocalMark")) Is Nothing) Then
                MyBase.Tables.Add(New CandidateLocalMarkDataTable(ds.Tables("CandidateLocalMark")))
            End If
            If (Not (ds.Tables("QuestionReportInfo")) Is Nothing) Then
                MyBase.Tables.Add(New QuestionReportInfoDataTable(ds.Tables("QuestionReportInfo")))
            End If
            If (Not (ds.Tables("QuestionReport")) Is Nothing) Then
                MyBase.Tables.Add(New QuestionReportDataTable(ds.Tables("QuestionReport")))
            End If
            If (Not (ds.Tables("Bug_report")) Is Nothing) Then
                MyBase.Tables.Add(New Bug_reportDataTable(ds.Tables("Bug_report")))
            End If
            If (Not (ds.Tables("CanExams")) Is Nothing) Then
                MyBase.Tables.Add(New CanExamsDataTable(ds.Tables("CanExams")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCen_CenterInfo = CType(MyBase.Tables("Cen_CenterInfo"), Cen_CenterInfoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCen_CenterInfo) Is Nothing) Then
                Me.tableCen_CenterInfo.InitVars()
            End If
        End If
        Me.tableExam_Exams_Info = CType(MyBase.Tables("Exam_Exams_Info"), Exam_Exams_InfoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExam_Exams_Info) Is Nothing) Then
                Me.tableExam_Exams_Info.InitVars()
            End If
        End If
        Me.tableExam_History = CType(MyBase.Tables("Exam_History"), Exam_HistoryDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExam_History) Is Nothing) Then
                Me.tableExam_History.InitVars()
            End If
        End If
        Me.tableExam_Language = CType(MyBase.Tables("Exam_Language"), Exam_LanguageDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExam_Language) Is Nothing) Then
                Me.tableExam_Language.InitVars()
            End If
        End If
        Me.tableExam_levels = CType(MyBase.Tables("Exam_levels"), Exam_levelsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExam_levels) Is Nothing) Then
                Me.tableExam_levels.InitVars()
            End If
        End If
        Me.tableExam_Part_Levels = CType(MyBase.Tables("Exam_Part_Levels"), Exam_Part_LevelsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExam_Part_Levels) Is Nothing) Then
                Me.tableExam_Part_Levels.InitVars()
            End If
        End If
        Me.tableExam_parts = CType(MyBase.Tables("Exam_parts"), Exam_partsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExam_parts) Is Nothing) Then
                Me.tableExam_parts.InitVars()
            End If
        End If
        Me.tableQue_Files = CType(MyBase.Tables("Que_Files"), Que_FilesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableQue_Files) Is Nothing) Then
                Me.tableQue_Files.InitVars()
            End If
        End If
        Me.tableQue_Questions = CType(MyBase.Tables("Que_Questions"), Que_QuestionsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableQue_Questions) Is Nothing) Then
                Me.tableQue_Questions.InitVars()
            End If
        End If
        Me.tableExam_Keys = CType(MyBase.Tables("Exam_Keys"), Exam_KeysDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExam_Keys) Is Nothing) Then
                Me.tableExam_Keys.InitVars()
            End If
        End If
        Me.tableQue_Sub_Question = CType(MyBase.Tables("Que_Sub_Question"), Que_Sub_QuestionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableQue_Sub_Question) Is Nothing) Then
                Me.tableQue_Sub_Question.InitVars()
            End If
        End If
        Me.tableQue_IT_Questions = CType(MyBase.Tables("Que_IT_Questions"), Que_IT_QuestionsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableQue_IT_Questions) Is Nothing) Then
                Me.tableQue_IT_Questions.InitVars()
            End If
        End If
        Me.tableCandidateLocalMark = CType(MyBase.Tables("CandidateLocalMark"), CandidateLocalMarkDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCandidateLocalMark) Is Nothing) Then
                Me.tableCandidateLocalMark.InitVars()
            End If
        End If
        Me.tableQuestionReportInfo = CType(MyBase.Tables("QuestionReportInfo"), QuestionReportInfoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableQuestionReportInfo) Is Nothing) Then
                Me.tableQuestionReportInfo.InitVars()
            End If
        End If
        Me.tableQuestionReport = CType(MyBase.Tables("QuestionReport"), QuestionReportDataTable)
        If (initTable = True) Then
            If (Not (Me.tableQuestionReport) Is Nothing) Then
                Me.tableQuestionReport.InitVars()
            End If
        End If
        Me.tableBug_report = CType(MyBase.Tables("Bug_report"), Bug_reportDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBug_report) Is Nothing) Then
                Me.tableBug_report.InitVars()
            End If
        End If
        Me.tableCanExams = CType(MyBase.Tables("CanExams"), CanExamsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCanExams) Is Nothing) Then
                Me.tableCanExams.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsDataQueries"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDataQueries.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCen_CenterInfo = New Cen_CenterInfoDataTable()
        MyBase.Tables.Add(Me.tableCen_CenterInfo)
        Me.tableExam_Exams_Info = New Exam_Exams_InfoDataTable()
        MyBase.Tables.Add(Me.tableExam_Exams_Info)
        Me.tableExam_History = New Exam_HistoryDataTable()
        MyBase.Tables.Add(Me.tableExam_History)
        Me.tableExam_Language = New Exam_LanguageDataTable()
        MyBase.Tables.Add(Me.tableExam_Language)
        Me.tableExam_levels = New Exam_levelsDataTable()
        MyBase.Tables.Add(Me.tableExam_levels)
        Me.tableExam_Part_Levels = New Exam_Part_LevelsDataTable()
        MyBase.Tables.Add(Me.tableExam_Part_Levels)
        Me.tableExam_parts = New Exam_partsDataTable()
        MyBase.Tables.Add(Me.tableExam_parts)
        Me.tableQue_Files = New Que_FilesDataTable()
        MyBase.Tables.Add(Me.tableQue_Files)
        Me.tableQue_Questions = New Que_QuestionsDataTable()
        MyBase.Tables.Add(Me.tableQue_Questions)
        Me.tableExam_Keys = New Exam_KeysDataTable()
        MyBase.Tables.Add(Me.tableExam_Keys)
        Me.tableQue_Sub_Question = New Que_Sub_QuestionDataTable()
        MyBase.Tables.Add(Me.tableQue_Sub_Question)
        Me.tableQue_IT_Questions = New Que_IT_QuestionsDataTable()
        MyBase.Tables.Add(Me.tableQue_IT_Questions)
        Me.tableCandidateLocalMark = New CandidateLocalMarkDataTable()
        MyBase.Tables.Add(Me.tableCandidateLocalMark)
        Me.tableQuestionReportInfo = New QuestionReportInfoDataTable()
        MyBase.Tables.Add(Me.tableQuestionReportInfo)
        Me.tableQuestionReport = New QuestionReportDataTable()
        MyBase.Tables.Add(Me.tableQuestionReport)
        Me.tableBug_report = New Bug_reportDataTable()
        MyBase.Tables.Add(Me.tableBug_report)
        Me.tableCanExams = New CanExamsDataTable()
        MyBase.Tables.Add(Me.tableCanExams)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCen_CenterInfo() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeExam_Exams_Info() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeExam_History() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeExam_Language() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeExam_levels() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeExam_Part_Levels() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeExam_parts() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeQue_Files() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeQue_Questions() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeExam_Keys() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeQue_Sub_Question() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeQue_IT_Questions() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCandidateLocalMark() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeQuestionReportInfo() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeQuestionReport() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBug_report() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCanExams() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

End Class
