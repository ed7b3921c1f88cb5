Partial Public Class dsDataQueries
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Exam_Exams_InfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_english_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Exams_Info.exam_english_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_english_name' in table 'Exam_Exams_Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Exams_Info.exam_english_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_arabic_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Exams_Info.exam_arabic_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_arabic_name' in table 'Exam_Exams_Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Exams_Info.exam_arabic_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_pass_mark() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableExam_Exams_Info.exam_pass_markColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_pass_mark' in table 'Exam_Exams_Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Exams_Info.exam_pass_markColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_time_duration() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableExam_Exams_Info.exam_time_durationColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_time_duration' in table 'Exam_Exams_Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Exams_Info.exam_time_durationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_parts_no() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableExam_Exams_Info.exam_parts_noColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_parts_no' in table 'Exam_Exams_Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Exams_Info.exam_parts_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exam_lvl_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExam_Exams_Info.exam_lvl_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exam_lvl_id' in table 'Exam_Exams_Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Exams_Info.exam_lvl_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_english_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_Exams_Info.exam_english_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_english_nameNull()
            Me(Me.tableExam_Exams_Info.exam_english_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_arabic_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_Exams_Info.exam_arabic_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_arabic_nameNull()
            Me(Me.tableExam_Exams_Info.exam_arabic_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_pass_markNull() As Boolean
            Return Me.IsNull(Me.tableExam_Exams_Info.exam_pass_markColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_pass_markNull()
            Me(Me.tableExam_Exams_Info.exam_pass_markColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_time_durationNull() As Boolean
            Return Me.IsNull(Me.tableExam_Exams_Info.exam_time_durationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_time_durationNull()
            Me(Me.tableExam_Exams_Info.exam_time_durationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_parts_noNull() As Boolean
            Return Me.IsNull(Me.tableExam_Exams_Info.exam_parts_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_parts_noNull()
            Me(Me.tableExam_Exams_Info.exam_parts_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexam_lvl_idNull() As Boolean
            Return Me.IsNull(Me.tableExam_Exams_Info.exam_lvl_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexam_lvl_idNull()
            Me(Me.tableExam_Exams_Info.exam_lvl_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Exam_HistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableExam_History As Exam_HistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExam_History = CType(Me.Table,Exam_HistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_id() As Long
            Get
                Return CType(Me(Me.tableExam_History.his_idColumn),Long)
            End Get
            Set
                Me(Me.tableExam_History.his_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_candidate_id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableExam_History.his_candidate_idColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'his_candidate_id' in table 'Exam_History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_History.his_candidate_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableExam_History.his_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'his_date' in table 'Exam_History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_History.his_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_mark() As Double
            Get
                Try 
                    Return CType(Me(Me.tableExam_History.his_markColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'his_mark' in table 'Exam_History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_History.his_markColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_time_passed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExam_History.his_time_passedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'his_time_passed' in table 'Exam_History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_History.his_time_passedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_exam_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExam_History.his_exam_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'his_exam_id' in table 'Exam_History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_History.his_exam_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_part_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExam_History.his_part_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'his_part_id' in table 'Exam_History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_History.his_part_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property his_is_finished() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableExam_History.his_is_finishedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'his_is_finished' in table 'Exam_History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_History.his_is_finishedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishis_candidate_idNull() As Boolean
            Return Me.IsNull(Me.tableExam_History.his_candidate_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethis_candidate_idNull()
            Me(Me.tableExam_History.his_candidate_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishis_dateNull() As Boolean
            Return Me.IsNull(Me.tableExam_History.his_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethis_dateNull()
            Me(Me.tableExam_History.his_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishis_markNull() As Boolean
            Return Me.IsNull(Me.tableExam_History.his_markColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethis_markNull()
            Me(Me.tableExam_History.his_markColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishis_time_passedNull() As Boolean
            Return Me.IsNull(Me.tableExam_History.his_time_passedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethis_time_passedNull()
            Me(Me.tableExam_History.his_time_passedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishis_exam_idNull() As Boolean
            Return Me.IsNull(Me.tableExam_History.his_exam_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethis_exam_idNull()
            Me(Me.tableExam_History.his_exam_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishis_part_idNull() As Boolean
            Return Me.IsNull(Me.tableExam_History.his_part_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethis_part_idNull()
            Me(Me.tableExam_History.his_part_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishis_is_finishedNull() As Boolean
            Return Me.IsNull(Me.tableExam_History.his_is_finishedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethis_is_finishedNull()
            Me(Me.tableExam_History.his_is_finishedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Exam_LanguageRow
        Inherits Global.System.Data.DataRow
        
        Private tableExam_Language As Exam_LanguageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExam_Language = CType(Me.Table,Exam_LanguageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lang_id() As Integer
            Get
                Return CType(Me(Me.tableExam_Language.lang_idColumn),Integer)
            End Get
            Set
                Me(Me.tableExam_Language.lang_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lang_english_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Language.lang_english_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lang_english_name' in table 'Exam_Language' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Language.lang_english_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lang_foreign_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Language.lang_foreign_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lang_foreign_name' in table 'Exam_Language' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Language.lang_foreign_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islang_english_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_Language.lang_english_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlang_english_nameNull()
            Me(Me.tableExam_Language.lang_english_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islang_foreign_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_Language.lang_foreign_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlang_foreign_nameNull()
            Me(Me.tableExam_Language.lang_foreign_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Exam_levelsRow
        Inherits Global.System.Data.DataRow
        
        Private tableExam_levels As Exam_levelsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExam_levels = CType(Me.Table,Exam_levelsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lvl_id() As Integer
            Get
                Return CType(Me(Me.tableExam_levels.lvl_idColumn),Integer)
            End Get
            Set
                Me(Me.tableExam_levels.lvl_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lvl_english_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_levels.lvl_english_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lvl_english_name' in table 'Exam_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_levels.lvl_english_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lvl_arabic_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_levels.lvl_arabic_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lvl_arabic_name' in table 'Exam_levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_levels.lvl_arabic_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islvl_english_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_levels.lvl_english_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlvl_english_nameNull()
            Me(Me.tableExam_levels.lvl_english_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islvl_arabic_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_levels.lvl_arabic_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlvl_arabic_nameNull()
            Me(Me.tableExam_levels.lvl_arabic_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Exam_Part_LevelsRow
        Inherits Global.System.Data.DataRow
        
        Private tableExam_Part_Levels As Exam_Part_LevelsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExam_Part_Levels = CType(Me.Table,Exam_Part_LevelsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plvl_id() As Integer
            Get
                Return CType(Me(Me.tableExam_Part_Levels.plvl_idColumn),Integer)
            End Get
            Set
                Me(Me.tableExam_Part_Levels.plvl_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plvl_english_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Part_Levels.plvl_english_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plvl_english_name' in table 'Exam_Part_Levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Part_Levels.plvl_english_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plvl_arabic_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Part_Levels.plvl_arabic_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plvl_arabic_name' in table 'Exam_Part_Levels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Part_Levels.plvl_arabic_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isplvl_english_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_Part_Levels.plvl_english_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setplvl_english_nameNull()
            Me(Me.tableExam_Part_Levels.plvl_english_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isplvl_arabic_nameNull() As Boolean
            Return Me.IsNull(Me.tableExam_Part_Levels.plvl_arabic_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setplvl_arabic_nameNull()
            Me(Me.tableExam_Part_Levels.plvl_arabic_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Exam_partsRow
        Inherits Global.System.Data.DataRow
        
        Private tableExam_parts As Exam_partsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExam_parts = CType(Me.Table,Exam_partsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_id() As Integer
            Get
                Return CType(Me(Me.tableExam_parts.part_idColumn),Integer)
            End Get
            Set
                Me(Me.tableExam_parts.part_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_is_xp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableExam_parts.part_is_xpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_is_xp' in table 'Exam_parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_parts.part_is_xpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_is_vista() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableExam_parts.part_is_vistaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_is_vista' in table 'Exam_parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_parts.part_is_vistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_is_stopped() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableExam_parts.part_is_stoppedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_is_stopped' in table 'Exam_parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_parts.part_is_stoppedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_plvl_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExam_parts.part_plvl_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_plvl_id' in table 'Exam_parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_parts.part_plvl_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_exam_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExam_parts.part_exam_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_exam_id' in table 'Exam_parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_parts.part_exam_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part_lang_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExam_parts.part_lang_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part_lang_id' in table 'Exam_parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_parts.part_lang_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_is_xpNull() As Boolean
            Return Me.IsNull(Me.tableExam_parts.part_is_xpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_is_xpNull()
            Me(Me.tableExam_parts.part_is_xpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_is_vistaNull() As Boolean
            Return Me.IsNull(Me.tableExam_parts.part_is_vistaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_is_vistaNull()
            Me(Me.tableExam_parts.part_is_vistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_is_stoppedNull() As Boolean
            Return Me.IsNull(Me.tableExam_parts.part_is_stoppedColumn)
        End Function
    End Class
    
End Class
