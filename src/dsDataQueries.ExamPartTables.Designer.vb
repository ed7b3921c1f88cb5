Partial Public Class dsDataQueries
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Exam_Part_LevelsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plvl_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplvl_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plvl_english_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplvl_english_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plvl_arabic_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplvl_arabic_name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Exam_Part_LevelsRow
            Get
                Return CType(Me.Rows(index),Exam_Part_LevelsRow)
            End Get
        End Property
        
        Public Event Exam_Part_LevelsRowChanging As Exam_Part_LevelsRowChangeEventHandler
        
        Public Event Exam_Part_LevelsRowChanged As Exam_Part_LevelsRowChangeEventHandler
        
        Public Event Exam_Part_LevelsRowDeleting As Exam_Part_LevelsRowChangeEventHandler
        
        Public Event Exam_Part_LevelsRowDeleted As Exam_Part_LevelsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddExam_Part_LevelsRow(ByVal row As Exam_Part_LevelsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddExam_Part_LevelsRow(ByVal plvl_english_name As String, ByVal plvl_arabic_name As String) As Exam_Part_LevelsRow
            Dim rowExam_Part_LevelsRow As Exam_Part_LevelsRow = CType(Me.NewRow,Exam_Part_LevelsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, plvl_english_name, plvl_arabic_name}
            rowExam_Part_LevelsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowExam_Part_LevelsRow)
            Return rowExam_Part_LevelsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByplvl_id(ByVal plvl_id As Integer) As Exam_Part_LevelsRow
            Return CType(Me.Rows.Find(New Object() {plvl_id}),Exam_Part_LevelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Exam_Part_LevelsDataTable = CType(MyBase.Clone,Exam_Part_LevelsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Exam_Part_LevelsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnplvl_id = MyBase.Columns("plvl_id")
            Me.columnplvl_english_name = MyBase.Columns("plvl_english_name")
            Me.columnplvl_arabic_name = MyBase.Columns("plvl_arabic_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnplvl_id = New Global.System.Data.DataColumn("plvl_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplvl_id)
            Me.columnplvl_english_name = New Global.System.Data.DataColumn("plvl_english_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplvl_english_name)
            Me.columnplvl_arabic_name = New Global.System.Data.DataColumn("plvl_arabic_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplvl_arabic_name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnplvl_id}, true))
            Me.columnplvl_id.AutoIncrement = true
            Me.columnplvl_id.AutoIncrementSeed = -1
            Me.columnplvl_id.AutoIncrementStep = -1
            Me.columnplvl_id.AllowDBNull = false
            Me.columnplvl_id.ReadOnly = true
            Me.columnplvl_id.Unique = true
            Me.columnplvl_english_name.MaxLength = 20
            Me.columnplvl_arabic_name.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewExam_Part_LevelsRow() As Exam_Part_LevelsRow
            Return CType(Me.NewRow,Exam_Part_LevelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Exam_Part_LevelsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Exam_Part_LevelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Exam_Part_LevelsRowChanged(Me, New Exam_Part_LevelsRowChangeEvent(CType(e.Row,Exam_Part_LevelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Exam_Part_LevelsRowChanging(Me, New Exam_Part_LevelsRowChangeEvent(CType(e.Row,Exam_Part_LevelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Exam_Part_LevelsRowDeleted(Me, New Exam_Part_LevelsRowChangeEvent(CType(e.Row,Exam_Part_LevelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Exam_Part_LevelsRowDeleting(Me, New Exam_Part_LevelsRowChangeEvent(CType(e.Row,Exam_Part_LevelsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveExam_Part_LevelsRow(ByVal row As Exam_Part_LevelsRow)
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
            attribute2.FixedValue = "Exam_Part_LevelsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Exam_partsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpart_id As Global.System.Data.DataColumn
        
        Private columnpart_is_xp As Global.System.Data.DataColumn
        
        Private columnpart_is_vista As Global.System.Data.DataColumn
        
        Private columnpart_is_stopped As Global.System.Data.DataColumn
        
        Private columnpart_plvl_id As Global.System.Data.DataColumn
        
        Private columnpart_exam_id As Global.System.Data.DataColumn
        
        Private columnpart_lang_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Exam_parts"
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
        Public ReadOnly Property part_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_is_xpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_is_xp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_is_vistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_is_vista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_is_stoppedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_is_stopped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_plvl_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_plvl_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_exam_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_exam_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property part_lang_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpart_lang_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Exam_partsRow
            Get
                Return CType(Me.Rows(index),Exam_partsRow)
            End Get
        End Property
        
        Public Event Exam_partsRowChanging As Exam_partsRowChangeEventHandler
        
        Public Event Exam_partsRowChanged As Exam_partsRowChangeEventHandler
        
        Public Event Exam_partsRowDeleting As Exam_partsRowChangeEventHandler
        
        Public Event Exam_partsRowDeleted As Exam_partsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddExam_partsRow(ByVal row As Exam_partsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddExam_partsRow(ByVal part_is_xp As Boolean, ByVal part_is_vista As Boolean, ByVal part_is_stopped As Boolean, ByVal part_plvl_id As Integer, ByVal part_exam_id As Integer, ByVal part_lang_id As Integer) As Exam_partsRow
            Dim rowExam_partsRow As Exam_partsRow = CType(Me.NewRow,Exam_partsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, part_is_xp, part_is_vista, part_is_stopped, part_plvl_id, part_exam_id, part_lang_id}
            rowExam_partsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowExam_partsRow)
            Return rowExam_partsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypart_id(ByVal part_id As Integer) As Exam_partsRow
            Return CType(Me.Rows.Find(New Object() {part_id}),Exam_partsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Exam_partsDataTable = CType(MyBase.Clone,Exam_partsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Exam_partsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpart_id = MyBase.Columns("part_id")
            Me.columnpart_is_xp = MyBase.Columns("part_is_xp")
            Me.columnpart_is_vista = MyBase.Columns("part_is_vista")
            Me.columnpart_is_stopped = MyBase.Columns("part_is_stopped")
            Me.columnpart_plvl_id = MyBase.Columns("part_plvl_id")
            Me.columnpart_exam_id = MyBase.Columns("part_exam_id")
            Me.columnpart_lang_id = MyBase.Columns("part_lang_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpart_id = New Global.System.Data.DataColumn("part_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_id)
            Me.columnpart_is_xp = New Global.System.Data.DataColumn("part_is_xp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_is_xp)
            Me.columnpart_is_vista = New Global.System.Data.DataColumn("part_is_vista", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_is_vista)
            Me.columnpart_is_stopped = New Global.System.Data.DataColumn("part_is_stopped", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_is_stopped)
            Me.columnpart_plvl_id = New Global.System.Data.DataColumn("part_plvl_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_plvl_id)
            Me.columnpart_exam_id = New Global.System.Data.DataColumn("part_exam_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_exam_id)
            Me.columnpart_lang_id = New Global.System.Data.DataColumn("part_lang_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_lang_id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpart_id}, true))
            Me.columnpart_id.AutoIncrement = true
            Me.columnpart_id.AutoIncrementSeed = -1
            Me.columnpart_id.AutoIncrementStep = -1
            Me.columnpart_id.AllowDBNull = false
            Me.columnpart_id.ReadOnly = true
            Me.columnpart_id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewExam_partsRow() As Exam_partsRow
            Return CType(Me.NewRow,Exam_partsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Exam_partsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Exam_partsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Exam_partsRowChanged(Me, New Exam_partsRowChangeEvent(CType(e.Row,Exam_partsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Exam_partsRowChanging(Me, New Exam_partsRowChangeEvent(CType(e.Row,Exam_partsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Exam_partsRowDeleted(Me, New Exam_partsRowChangeEvent(CType(e.Row,Exam_partsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Exam_partsRowDeleting(Me, New Exam_partsRowChangeEvent(CType(e.Row,Exam_partsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveExam_partsRow(ByVal row As Exam_partsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
