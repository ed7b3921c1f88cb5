Option Strict Off
Option Explicit On

Partial Public Class dsDataQueries
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Exam_partsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_is_stoppedNull()
            Me(Me.tableExam_parts.part_is_stoppedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_plvl_idNull() As Boolean
            Return Me.IsNull(Me.tableExam_parts.part_plvl_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_plvl_idNull()
            Me(Me.tableExam_parts.part_plvl_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_exam_idNull() As Boolean
            Return Me.IsNull(Me.tableExam_parts.part_exam_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_exam_idNull()
            Me(Me.tableExam_parts.part_exam_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispart_lang_idNull() As Boolean
            Return Me.IsNull(Me.tableExam_parts.part_lang_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpart_lang_idNull()
            Me(Me.tableExam_parts.part_lang_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Que_FilesRow
        Inherits Global.System.Data.DataRow
        
        Private tableQue_Files As Que_FilesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQue_Files = CType(Me.Table,Que_FilesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_id() As Integer
            Get
                Return CType(Me(Me.tableQue_Files.file_idColumn),Integer)
            End Get
            Set
                Me(Me.tableQue_Files.file_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_Files.file_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'file_name' in table 'Que_Files' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Files.file_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_path() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_Files.file_pathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'file_path' in table 'Que_Files' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Files.file_pathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property file_part_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQue_Files.file_part_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'file_part_id' in table 'Que_Files' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Files.file_part_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_nameNull() As Boolean
            Return Me.IsNull(Me.tableQue_Files.file_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_nameNull()
            Me(Me.tableQue_Files.file_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_pathNull() As Boolean
            Return Me.IsNull(Me.tableQue_Files.file_pathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_pathNull()
            Me(Me.tableQue_Files.file_pathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfile_part_idNull() As Boolean
            Return Me.IsNull(Me.tableQue_Files.file_part_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfile_part_idNull()
            Me(Me.tableQue_Files.file_part_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Que_QuestionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableQue_Questions As Que_QuestionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQue_Questions = CType(Me.Table,Que_QuestionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property que_id() As Integer
            Get
                Return CType(Me(Me.tableQue_Questions.que_idColumn),Integer)
            End Get
            Set
                Me(Me.tableQue_Questions.que_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property que_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQue_Questions.que_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'que_number' in table 'Que_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Questions.que_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property que_part_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQue_Questions.que_part_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'que_part_id' in table 'Que_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Questions.que_part_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isque_numberNull() As Boolean
            Return Me.IsNull(Me.tableQue_Questions.que_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setque_numberNull()
            Me(Me.tableQue_Questions.que_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isque_part_idNull() As Boolean
            Return Me.IsNull(Me.tableQue_Questions.que_part_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setque_part_idNull()
            Me(Me.tableQue_Questions.que_part_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Exam_KeysRow
        Inherits Global.System.Data.DataRow
        
        Private tableExam_Keys As Exam_KeysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExam_Keys = CType(Me.Table,Exam_KeysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property key_id() As Long
            Get
                Return CType(Me(Me.tableExam_Keys.key_idColumn),Long)
            End Get
            Set
                Me(Me.tableExam_Keys.key_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property key_ar() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Keys.key_arColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'key_ar' in table 'Exam_Keys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Keys.key_arColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property key_en() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Keys.key_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'key_en' in table 'Exam_Keys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Keys.key_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property key_key_word() As String
            Get
                Try 
                    Return CType(Me(Me.tableExam_Keys.key_key_wordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'key_key_word' in table 'Exam_Keys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExam_Keys.key_key_wordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iskey_arNull() As Boolean
            Return Me.IsNull(Me.tableExam_Keys.key_arColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setkey_arNull()
            Me(Me.tableExam_Keys.key_arColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iskey_enNull() As Boolean
            Return Me.IsNull(Me.tableExam_Keys.key_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setkey_enNull()
            Me(Me.tableExam_Keys.key_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iskey_key_wordNull() As Boolean
            Return Me.IsNull(Me.tableExam_Keys.key_key_wordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setkey_key_wordNull()
            Me(Me.tableExam_Keys.key_key_wordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Que_Sub_QuestionRow
        Inherits Global.System.Data.DataRow
        
        Private tableQue_Sub_Question As Que_Sub_QuestionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQue_Sub_Question = CType(Me.Table,Que_Sub_QuestionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subq_id() As Long
            Get
                Return CType(Me(Me.tableQue_Sub_Question.subq_idColumn),Long)
            End Get
            Set
                Me(Me.tableQue_Sub_Question.subq_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subq_character() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_Sub_Question.subq_characterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subq_character' in table 'Que_Sub_Question' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Sub_Question.subq_characterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subq_description() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_Sub_Question.subq_descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subq_description' in table 'Que_Sub_Question' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Sub_Question.subq_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subq_mark() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQue_Sub_Question.subq_markColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subq_mark' in table 'Que_Sub_Question' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Sub_Question.subq_markColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subq_error_description() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_Sub_Question.subq_error_descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subq_error_description' in table 'Que_Sub_Question' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Sub_Question.subq_error_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subq_que_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQue_Sub_Question.subq_que_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subq_que_id' in table 'Que_Sub_Question' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Sub_Question.subq_que_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subq_meta_question() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_Sub_Question.subq_meta_questionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subq_meta_question' in table 'Que_Sub_Question' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_Sub_Question.subq_meta_questionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubq_characterNull() As Boolean
            Return Me.IsNull(Me.tableQue_Sub_Question.subq_characterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubq_characterNull()
            Me(Me.tableQue_Sub_Question.subq_characterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubq_descriptionNull() As Boolean
            Return Me.IsNull(Me.tableQue_Sub_Question.subq_descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubq_descriptionNull()
            Me(Me.tableQue_Sub_Question.subq_descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubq_markNull() As Boolean
            Return Me.IsNull(Me.tableQue_Sub_Question.subq_markColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubq_markNull()
            Me(Me.tableQue_Sub_Question.subq_markColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubq_error_descriptionNull() As Boolean
            Return Me.IsNull(Me.tableQue_Sub_Question.subq_error_descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubq_error_descriptionNull()
            Me(Me.tableQue_Sub_Question.subq_error_descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubq_que_idNull() As Boolean
            Return Me.IsNull(Me.tableQue_Sub_Question.subq_que_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubq_que_idNull()
            Me(Me.tableQue_Sub_Question.subq_que_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubq_meta_questionNull() As Boolean
            Return Me.IsNull(Me.tableQue_Sub_Question.subq_meta_questionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubq_meta_questionNull()
            Me(Me.tableQue_Sub_Question.subq_meta_questionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Que_IT_QuestionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableQue_IT_Questions As Que_IT_QuestionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQue_IT_Questions = CType(Me.Table,Que_IT_QuestionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableQue_IT_Questions.IDColumn),Long)
            End Get
            Set
                Me(Me.tableQue_IT_Questions.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Question() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.QuestionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Question' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.QuestionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Correct_Answer() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.Correct_AnswerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Correct_Answer' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.Correct_AnswerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.Group_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group_id' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.Group_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User_Answer() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.User_AnswerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_Answer' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.User_AnswerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Question_Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.Question_ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Question_Image' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.Question_ImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flag() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.FlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flag' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property meta_Data() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.meta_DataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'meta_Data' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.meta_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property que_language() As String
            Get
                Try 
                    Return CType(Me(Me.tableQue_IT_Questions.que_languageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'que_language' in table 'Que_IT_Questions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQue_IT_Questions.que_languageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuestionNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.QuestionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuestionNull()
            Me(Me.tableQue_IT_Questions.QuestionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsANull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetANull()
            Me(Me.tableQue_IT_Questions.AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBNull()
            Me(Me.tableQue_IT_Questions.BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCNull() As Boolean
            Return Me.IsNull(Me.tableQue_IT_Questions.CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCNull()
            Me(Me.tableQue_IT_Questions.CColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
