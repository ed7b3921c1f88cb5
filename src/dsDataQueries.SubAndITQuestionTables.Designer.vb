Option Strict Off
Option Explicit On

Partial Public Class dsDataQueries
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Que_Sub_QuestionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function FindBysubq_id(ByVal subq_id As Long) As Que_Sub_QuestionRow
            Return CType(Me.Rows.Find(New Object() {subq_id}), Que_Sub_QuestionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Que_Sub_QuestionDataTable = CType(MyBase.Clone, Que_Sub_QuestionDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Que_Sub_QuestionDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsubq_id = Me.Columns("subq_id")
            Me.columnsubq_character = Me.Columns("subq_character")
            Me.columnsubq_description = Me.Columns("subq_description")
            Me.columnsubq_mark = Me.Columns("subq_mark")
            Me.columnsubq_error_description = Me.Columns("subq_error_description")
            Me.columnsubq_que_id = Me.Columns("subq_que_id")
            Me.columnsubq_meta_question = Me.Columns("subq_meta_question")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsubq_id = New Global.System.Data.DataColumn("subq_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsubq_id)
            Me.columnsubq_character = New Global.System.Data.DataColumn("subq_character", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsubq_character)
            Me.columnsubq_description = New Global.System.Data.DataColumn("subq_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsubq_description)
            Me.columnsubq_mark = New Global.System.Data.DataColumn("subq_mark", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsubq_mark)
            Me.columnsubq_error_description = New Global.System.Data.DataColumn("subq_error_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsubq_error_description)
            Me.columnsubq_que_id = New Global.System.Data.DataColumn("subq_que_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsubq_que_id)
            Me.columnsubq_meta_question = New Global.System.Data.DataColumn("subq_meta_question", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsubq_meta_question)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsubq_id}, true))
            Me.columnsubq_id.AutoIncrement = true
            Me.columnsubq_id.AutoIncrementSeed = -1
            Me.columnsubq_id.AutoIncrementStep = -1
            Me.columnsubq_id.AllowDBNull = false
            Me.columnsubq_id.ReadOnly = true
            Me.columnsubq_id.Unique = true
            Me.columnsubq_character.MaxLength = 2
            Me.columnsubq_description.MaxLength = 536870911
            Me.columnsubq_error_description.MaxLength = 4000
            Me.columnsubq_meta_question.MaxLength = 100
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQue_Sub_QuestionRow() As Que_Sub_QuestionRow
            Return CType(Me.NewRow, Que_Sub_QuestionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Que_Sub_QuestionRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Que_Sub_QuestionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Que_Sub_QuestionRowChangedEvent) Is Nothing) Then
                RaiseEvent Que_Sub_QuestionRowChanged(Me, New Que_Sub_QuestionRowChangeEvent(CType(e.Row, Que_Sub_QuestionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Que_Sub_QuestionRowChangingEvent) Is Nothing) Then
                RaiseEvent Que_Sub_QuestionRowChanging(Me, New Que_Sub_QuestionRowChangeEvent(CType(e.Row, Que_Sub_QuestionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Que_Sub_QuestionRowDeletedEvent) Is Nothing) Then
                RaiseEvent Que_Sub_QuestionRowDeleted(Me, New Que_Sub_QuestionRowChangeEvent(CType(e.Row, Que_Sub_QuestionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Que_Sub_QuestionRowDeletingEvent) Is Nothing) Then
                RaiseEvent Que_Sub_QuestionRowDeleting(Me, New Que_Sub_QuestionRowChangeEvent(CType(e.Row, Que_Sub_QuestionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQue_Sub_QuestionRow(ByVal row As Que_Sub_QuestionRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDataQueries = New dsDataQueries
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Que_Sub_QuestionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Que_IT_QuestionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnQuestion As Global.System.Data.DataColumn
        
        Private columnA As Global.System.Data.DataColumn
        
        Private columnB As Global.System.Data.DataColumn
        
        Private columnC As Global.System.Data.DataColumn
        
        Private columnD As Global.System.Data.DataColumn
        
        Private columnCorrect_Answer As Global.System.Data.DataColumn
        
        Private columnGroup_id As Global.System.Data.DataColumn
        
        Private columnUser_Answer As Global.System.Data.DataColumn
        
        Private columnQuestion_Image As Global.System.Data.DataColumn
        
        Private columnFlag As Global.System.Data.DataColumn
        
        Private columnmeta_Data As Global.System.Data.DataColumn
        
        Private columnque_language As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Que_IT_Questions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuestion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Correct_AnswerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrect_Answer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property User_AnswerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Answer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Question_ImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuestion_Image
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property meta_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmeta_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property que_languageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnque_language
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Que_IT_QuestionsRow
            Get
                Return CType(Me.Rows(index),Que_IT_QuestionsRow)
            End Get
        End Property
        
        Public Event Que_IT_QuestionsRowChanging As Que_IT_QuestionsRowChangeEventHandler
        
        Public Event Que_IT_QuestionsRowChanged As Que_IT_QuestionsRowChangeEventHandler
        
        Public Event Que_IT_QuestionsRowDeleting As Que_IT_QuestionsRowChangeEventHandler
        
        Public Event Que_IT_QuestionsRowDeleted As Que_IT_QuestionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQue_IT_QuestionsRow(ByVal row As Que_IT_QuestionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQue_IT_QuestionsRow( _
                    ByVal Question As String,  _
                    ByVal A As String,  _
                    ByVal B As String,  _
                    ByVal C As String,  _
                    ByVal D As String,  _
                    ByVal Correct_Answer As String,  _
                    ByVal Group_id As Integer,  _
                    ByVal User_Answer As String,  _
                    ByVal Question_Image() As Byte,  _
                    ByVal Flag As String,  _
                    ByVal meta_Data As String,  _
                    ByVal que_language As String) As Que_IT_QuestionsRow
            Dim rowQue_IT_QuestionsRow As Que_IT_QuestionsRow = CType(Me.NewRow,Que_IT_QuestionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Question, A, B, C, D, Correct_Answer, Group_id, User_Answer, Question_Image, Flag, meta_Data, que_language}
            rowQue_IT_QuestionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQue_IT_QuestionsRow)
            Return rowQue_IT_QuestionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As Que_IT_QuestionsRow
            Return CType(Me.Rows.Find(New Object() {ID}),Que_IT_QuestionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Que_IT_QuestionsDataTable = CType(MyBase.Clone,Que_IT_QuestionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Que_IT_QuestionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnQuestion = MyBase.Columns("Question")
            Me.columnA = MyBase.Columns("A")
            Me.columnB = MyBase.Columns("B")
            Me.columnC = MyBase.Columns("C")
            Me.columnD = MyBase.Columns("D")
            Me.columnCorrect_Answer = MyBase.Columns("Correct_Answer")
            Me.columnGroup_id = MyBase.Columns("Group_id")
            Me.columnUser_Answer = MyBase.Columns("User_Answer")
            Me.columnQuestion_Image = MyBase.Columns("Question_Image")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnmeta_Data = MyBase.Columns("meta_Data")
            Me.columnque_language = MyBase.Columns("que_language")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnQuestion = New Global.System.Data.DataColumn("Question", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuestion)
            Me.columnA = New Global.System.Data.DataColumn("A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA)
            Me.columnB = New Global.System.Data.DataColumn("B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB)
            Me.columnC = New Global.System.Data.DataColumn("C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC)
            Me.columnD = New Global.System.Data.DataColumn("D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD)
            Me.columnCorrect_Answer = New Global.System.Data.DataColumn("Correct_Answer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorrect_Answer)
            Me.columnGroup_id = New Global.System.Data.DataColumn("Group_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_id)
            Me.columnUser_Answer = New Global.System.Data.DataColumn("User_Answer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Answer)
            Me.columnQuestion_Image = New Global.System.Data.DataColumn("Question_Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuestion_Image)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnmeta_Data = New Global.System.Data.DataColumn("meta_Data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmeta_Data)
            Me.columnque_language = New Global.System.Data.DataColumn("que_language", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnque_language)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnQuestion.MaxLength = 4000
            Me.columnA.MaxLength = 4000
            Me.columnB.MaxLength = 4000
            Me.columnC.MaxLength = 4000
            Me.columnD.MaxLength = 4000
            Me.columnCorrect_Answer.MaxLength = 100
            Me.columnUser_Answer.MaxLength = 100
            Me.columnFlag.MaxLength = 100
            Me.columnmeta_Data.MaxLength = 2000
            Me.columnque_language.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQue_IT_QuestionsRow() As Que_IT_QuestionsRow
            Return CType(Me.NewRow,Que_IT_QuestionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Que_IT_QuestionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Que_IT_QuestionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Que_IT_QuestionsRowChangedEvent) Is Nothing) Then
                RaiseEvent Que_IT_QuestionsRowChanged(Me, New Que_IT_QuestionsRowChangeEvent(CType(e.Row,Que_IT_QuestionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Que_IT_QuestionsRowChangingEvent) Is Nothing) Then
                RaiseEvent Que_IT_QuestionsRowChanging(Me, New Que_IT_QuestionsRowChangeEvent(CType(e.Row,Que_IT_QuestionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Que_IT_QuestionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Que_IT_QuestionsRowDeleted(Me, New Que_IT_QuestionsRowChangeEvent(CType(e.Row,Que_IT_QuestionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Que_IT_QuestionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Que_IT_QuestionsRowDeleting(Me, New Que_IT_QuestionsRowChangeEvent(CType(e.Row,Que_IT_QuestionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQue_IT_QuestionsRow(ByVal row As Que_IT_QuestionsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
