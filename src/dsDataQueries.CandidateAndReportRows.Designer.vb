Option Strict Off
Option Explicit On

Partial Public Class dsDataQueries
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Que_IT_QuestionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.DColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNull()
            Me(Me.tableQue_IT_Questions.DColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorrect_AnswerNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.Correct_AnswerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorrect_AnswerNull()
            Me(Me.tableQue_IT_Questions.Correct_AnswerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup_idNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.Group_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup_idNull()
            Me(Me.tableQue_IT_Questions.Group_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUser_AnswerNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.User_AnswerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUser_AnswerNull()
            Me(Me.tableQue_IT_Questions.User_AnswerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuestion_ImageNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.Question_ImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuestion_ImageNull()
            Me(Me.tableQue_IT_Questions.Question_ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagNull()
            Me(Me.tableQue_IT_Questions.FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismeta_DataNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.meta_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmeta_DataNull()
            Me(Me.tableQue_IT_Questions.meta_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isque_languageNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.que_languageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setque_languageNull()
            Me(Me.tableQue_IT_Questions.que_languageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CandidateLocalMarkRow
        Inherits Global.System.Data.DataRow
        
        Private tableCandidateLocalMark As CandidateLocalMarkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCandidateLocalMark = CType(Me.Table,CandidateLocalMarkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_can_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateLocalMark.exam_can_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_can_name' in table 'CandidateLocalMark' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateLocalMark.exam_can_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_exam_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateLocalMark.exam_exam_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_exam_name' in table 'CandidateLocalMark' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateLocalMark.exam_exam_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_mark() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateLocalMark.exam_markColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_mark' in table 'CandidateLocalMark' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateLocalMark.exam_markColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateLocalMark.exam_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_date' in table 'CandidateLocalMark' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateLocalMark.exam_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_meta_data() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidateLocalMark.exam_meta_dataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_meta_data' in table 'CandidateLocalMark' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidateLocalMark.exam_meta_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_can_nameNull() As Boolean
            Return Me.IsNull(Me.tableCandidateLocalMark.exam_can_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_can_nameNull()
            Me(Me.tableCandidateLocalMark.exam_can_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_exam_nameNull() As Boolean
            Return Me.IsNull(Me.tableCandidateLocalMark.exam_exam_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_exam_nameNull()
            Me(Me.tableCandidateLocalMark.exam_exam_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_markNull() As Boolean
            Return Me.IsNull(Me.tableCandidateLocalMark.exam_markColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_markNull()
            Me(Me.tableCandidateLocalMark.exam_markColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_dateNull() As Boolean
            Return Me.IsNull(Me.tableCandidateLocalMark.exam_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_dateNull()
            Me(Me.tableCandidateLocalMark.exam_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_meta_dataNull() As Boolean
            Return Me.IsNull(Me.tableCandidateLocalMark.exam_meta_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_meta_dataNull()
            Me(Me.tableCandidateLocalMark.exam_meta_dataColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QuestionReportInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableQuestionReportInfo As QuestionReportInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuestionReportInfo = CType(Me.Table,QuestionReportInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_can_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReportInfo.rep_can_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_can_id' in table 'QuestionReportInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReportInfo.rep_can_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_can_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReportInfo.rep_can_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_can_code' in table 'QuestionReportInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReportInfo.rep_can_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_can_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReportInfo.rep_can_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_can_name' in table 'QuestionReportInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReportInfo.rep_can_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_computer_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReportInfo.rep_computer_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_computer_name' in table 'QuestionReportInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReportInfo.rep_computer_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_cct_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReportInfo.rep_cct_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_cct_id' in table 'QuestionReportInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReportInfo.rep_cct_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_exam() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReportInfo.rep_examColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_exam' in table 'QuestionReportInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReportInfo.rep_examColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_can_idNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReportInfo.rep_can_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_can_idNull()
            Me(Me.tableQuestionReportInfo.rep_can_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_can_codeNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReportInfo.rep_can_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_can_codeNull()
            Me(Me.tableQuestionReportInfo.rep_can_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_can_nameNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReportInfo.rep_can_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_can_nameNull()
            Me(Me.tableQuestionReportInfo.rep_can_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_computer_nameNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReportInfo.rep_computer_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_computer_nameNull()
            Me(Me.tableQuestionReportInfo.rep_computer_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_cct_idNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReportInfo.rep_cct_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_cct_idNull()
            Me(Me.tableQuestionReportInfo.rep_cct_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_examNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReportInfo.rep_examColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_examNull()
            Me(Me.tableQuestionReportInfo.rep_examColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QuestionReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableQuestionReport As QuestionReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuestionReport = CType(Me.Table,QuestionReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_sub_ques_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReport.rep_sub_ques_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_sub_ques_id' in table 'QuestionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReport.rep_sub_ques_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_answer() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReport.rep_answerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_answer' in table 'QuestionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReport.rep_answerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_ques_report() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReport.rep_ques_reportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_ques_report' in table 'QuestionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReport.rep_ques_reportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_part_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReport.rep_part_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_part_id' in table 'QuestionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReport.rep_part_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_part_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReport.rep_part_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_part_number' in table 'QuestionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReport.rep_part_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rep_ques_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuestionReport.rep_ques_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rep_ques_id' in table 'QuestionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuestionReport.rep_ques_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_sub_ques_idNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReport.rep_sub_ques_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_sub_ques_idNull()
            Me(Me.tableQuestionReport.rep_sub_ques_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_answerNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReport.rep_answerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_answerNull()
            Me(Me.tableQuestionReport.rep_answerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_ques_reportNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReport.rep_ques_reportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_ques_reportNull()
            Me(Me.tableQuestionReport.rep_ques_reportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_part_idNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReport.rep_part_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_part_idNull()
            Me(Me.tableQuestionReport.rep_part_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_part_numberNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReport.rep_part_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_part_numberNull()
            Me(Me.tableQuestionReport.rep_part_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrep_ques_idNull() As Boolean
            Return Me.IsNull(Me.tableQuestionReport.rep_ques_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrep_ques_idNull()
            Me(Me.tableQuestionReport.rep_ques_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Bug_reportRow
        Inherits Global.System.Data.DataRow
        
        Private tableBug_report As Bug_reportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBug_report = CType(Me.Table,Bug_reportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bug_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableBug_report.bug_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bug_time' in table 'Bug_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBug_report.bug_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bug_message() As String
            Get
                Try 
                    Return CType(Me(Me.tableBug_report.bug_messageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bug_message' in table 'Bug_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBug_report.bug_messageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bug_location() As String
            Get
                Try 
                    Return CType(Me(Me.tableBug_report.bug_locationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bug_location' in table 'Bug_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBug_report.bug_locationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bug_can_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableBug_report.bug_can_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bug_can_code' in table 'Bug_report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBug_report.bug_can_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbug_timeNull() As Boolean
            Return Me.IsNull(Me.tableBug_report.bug_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbug_timeNull()
            Me(Me.tableBug_report.bug_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbug_messageNull() As Boolean
            Return Me.IsNull(Me.tableBug_report.bug_messageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbug_messageNull()
            Me(Me.tableBug_report.bug_messageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbug_locationNull() As Boolean
            Return Me.IsNull(Me.tableBug_report.bug_locationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbug_locationNull()
            Me(Me.tableBug_report.bug_locationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbug_can_codeNull() As Boolean
            Return Me.IsNull(Me.tableBug_report.bug_can_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbug_can_codeNull()
            Me(Me.tableBug_report.bug_can_codeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CanExamsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCanExams As CanExamsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCanExams = CType(Me.Table,CanExamsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A194701() As String
            Get
                Try 
                    Return CType(Me(Me.tableCanExams.A194701Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A194701' in table 'CanExams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCanExams.A194701Column) = value
            End Set
        End Property
        
    End Class
    
End Class
