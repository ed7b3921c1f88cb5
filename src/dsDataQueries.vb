' Defines typed tables nested in a typed DataSet, each a DataTable subclass that owns its columns
' and hands out typed rows. Row creation goes through NewRow, which calls back into the
' NewRowFromBuilder override, so every row the table holds is of its typed row class. The typed
' events, properties and casts all rely on that. The base row notifications are forwarded as typed
' events, and only when a handler is attached. For XML serialization, the static
' GetTypedTableSchema builds a wrapper type for a table and registers the dataset schema in the
' caller's schema set once.
Option Strict Off
Option Explicit On

Partial Public Class dsDataQueries
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QuestionReportInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns a detached typed row that carries this table's columns. The cast cannot fail
        ''' because NewRow builds rows through the NewRowFromBuilder override. The row counts only
        ''' after it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQuestionReportInfoRow() As QuestionReportInfoRow
            Return CType(Me.NewRow,QuestionReportInfoRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this hook whenever it materializes a row, for example through
        ''' NewRow, loading or filling. That is what keeps every row in Rows castable to the typed
        ''' row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QuestionReportInfoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, so row arrays the base builds internally
        ''' match the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QuestionReportInfoRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first, so plain RowChanged listeners are notified before the typed
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden backing delegate of the event is Nothing when no handler is attached, so
            ' the wrapper object is only allocated when someone is listening.
            If (Not (Me.QuestionReportInfoRowChangedEvent) Is Nothing) Then
                ' The cast to the typed row holds because every row here comes from
                ' NewRowFromBuilder.
                RaiseEvent QuestionReportInfoRowChanged(Me, New QuestionReportInfoRowChangeEvent(CType(e.Row,QuestionReportInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed. An exception thrown by a typed handler propagates
        ''' out of the base change, just as it would for a base RowChanging listener.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QuestionReportInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent QuestionReportInfoRowChanging(Me, New QuestionReportInfoRowChangeEvent(CType(e.Row,QuestionReportInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row has been marked deleted. The row object is still passed on, but its
        ''' current values are no longer readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QuestionReportInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent QuestionReportInfoRowDeleted(Me, New QuestionReportInfoRowChangeEvent(CType(e.Row,QuestionReportInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion takes place, with the row still in its prior state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QuestionReportInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent QuestionReportInfoRowDeleting(Me, New QuestionReportInfoRowChangeEvent(CType(e.Row,QuestionReportInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it in the
        ''' Deleted state. A later data adapter update therefore sees no delete for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQuestionReportInfoRow(ByVal row As QuestionReportInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds a complex type whose content is a sequence of XSD-namespace elements (zero to
        ''' unbounded) followed by exactly one diffgram element, both processed laxly. Two fixed
        ''' attributes on the type name the dataset namespace and this table class. The dataset
        ''' schema is added to xs unless a byte-identical schema with the same target namespace is
        ''' already present. This keeps repeated calls, one per table type, from registering it
        ''' twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema. No data is involved.
            Dim ds As dsDataQueries = New dsDataQueries()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With MinOccurs 1 and MaxOccurs left at its default of 1, exactly one diffgram
            ' element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QuestionReportInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the full dataset schema, which covers every table, not only this one.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison below only runs when the set already holds some schema for this
            ' target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, and each candidate is compared against
                    ' these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate without
                        ' leftover bytes from a longer earlier schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be identical, so the byte loop is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream and stops at the first
                            ' mismatch. For two 10-byte schemas that differ at the fourth byte, s1
                            ' ends at position 4, which is not 10, so there is no match. If all
                            ' bytes agree, s1 reaches position 10 and the match is accepted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match means the identical schema is already registered. The
                            ' type is returned without adding the schema, and the Finally block
                            ' still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early return and on exceptions from Write as
                    ' well, so the memory streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matches byte for byte.
            ' In the second case a differing schema with the same target namespace stays in the
            ' set alongside this one.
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
    Public Class QuestionReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are bound by InitClass in a new table and by InitVars after
        ''' deserialization or cloning. Until one of those runs they are Nothing.
        ''' </summary>
        Private columnrep_sub_ques_id As Global.System.Data.DataColumn
        
        Private columnrep_answer As Global.System.Data.DataColumn
        
        Private columnrep_ques_report As Global.System.Data.DataColumn
        
        Private columnrep_part_id As Global.System.Data.DataColumn
        
        Private columnrep_part_number As Global.System.Data.DataColumn
        
        Private columnrep_ques_id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' InitClass is wrapped in BeginInit and EndInit so the columns are added as one
        ''' initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QuestionReport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes over the source table's name, prefix and capacity. CaseSensitive, Locale and
        ''' Namespace are set only where the source differs from its own dataset, so otherwise this
        ''' table keeps inheriting them. The source must belong to a DataSet, or reading
        ''' table.DataSet fails. No columns are added here, and the column fields stay Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the serialized columns, and InitVars then rebinds the
        ''' typed column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field and does no lookup. It yields Nothing if
        ''' neither InitClass nor InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rep_sub_ques_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_sub_ques_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rep_answerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_answer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rep_ques_reportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_ques_report
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rep_part_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_part_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rep_part_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_part_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rep_ques_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_ques_id
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers. It counts all rows in Rows, including those marked deleted but
        ''' not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count-1 fails inside Rows. The cast holds because of
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As QuestionReportRow
            Get
                Return CType(Me.Rows(index),QuestionReportRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events mirror the base row events and are raised from the On... overrides
        ''' below.
        ''' </summary>
        Public Event QuestionReportRowChanging As QuestionReportRowChangeEventHandler
        
        Public Event QuestionReportRowChanged As QuestionReportRowChangeEventHandler
        
        Public Event QuestionReportRowDeleting As QuestionReportRowChangeEventHandler
        
        Public Event QuestionReportRowDeleted As QuestionReportRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewQuestionReportRow on this table and be detached. Rows.Add
        ''' refuses a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQuestionReportRow(ByVal row As QuestionReportRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are assigned positionally through ItemArray, in the column order set by
        ''' InitClass. So AddQuestionReportRow("1", "A", "R", "P1", "2", "Q9") sets rep_sub_ques_id
        ''' to "1" and rep_ques_id to "Q9". A change to the column order in InitClass silently
        ''' shifts these values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQuestionReportRow(ByVal rep_sub_ques_id As String, ByVal rep_answer As String, ByVal rep_ques_report As String, ByVal rep_part_id As String, ByVal rep_part_number As String, ByVal rep_ques_id As String) As QuestionReportRow
            Dim rowQuestionReportRow As QuestionReportRow = CType(Me.NewRow,QuestionReportRow)
            Dim columnValuesArray() As Object = New Object() {rep_sub_ques_id, rep_answer, rep_ques_report, rep_part_id, rep_part_number, rep_ques_id}
            rowQuestionReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQuestionReportRow)
            Return rowQuestionReportRow
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying DataRow objects untyped, so callers cast each item to the
        ''' typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, which makes the cast valid.
        ''' InitVars then points the cached fields at the clone's own columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QuestionReportDataTable = CType(MyBase.Clone,QuestionReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a new empty table of the same typed class, as
        ''' Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QuestionReportDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. A name absent from Columns leaves its field Nothing rather
        ''' than failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrep_sub_ques_id = MyBase.Columns("rep_sub_ques_id")
            Me.columnrep_answer = MyBase.Columns("rep_answer")
            Me.columnrep_ques_report = MyBase.Columns("rep_ques_report")
            Me.columnrep_part_id = MyBase.Columns("rep_part_id")
            Me.columnrep_part_number = MyBase.Columns("rep_part_number")
            Me.columnrep_ques_id = MyBase.Columns("rep_ques_id")
        End Sub
        
        ''' <summary>
        ''' Each column is a string mapped as an XML element, with no expression, key, default or
        ''' null restriction. The order of the Add calls fixes the ItemArray positions used by
        ''' AddQuestionReportRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrep_sub_ques_id = New Global.System.Data.DataColumn("rep_sub_ques_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_sub_ques_id)
            Me.columnrep_answer = New Global.System.Data.DataColumn("rep_answer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_answer)
            Me.columnrep_ques_report = New Global.System.Data.DataColumn("rep_ques_report", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_ques_report)
            Me.columnrep_part_id = New Global.System.Data.DataColumn("rep_part_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_part_id)
            Me.columnrep_part_number = New Global.System.Data.DataColumn("rep_part_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_part_number)
            Me.columnrep_ques_id = New Global.System.Data.DataColumn("rep_ques_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_ques_id)
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so this cast holds. The row stays detached
        ''' until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQuestionReportRow() As QuestionReportRow
            Return CType(Me.NewRow,QuestionReportRow)
        End Function
        
        ''' <summary>
        ''' Every row this table materializes is a QuestionReportRow, which the casts in Item and
        ''' the event overrides depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QuestionReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QuestionReportRow)
        End Function
        
        ''' <summary>
        ''' The base listeners run first, and the typed event is raised only if a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QuestionReportRowChangedEvent) Is Nothing) Then
                RaiseEvent QuestionReportRowChanged(Me, New QuestionReportRowChangeEvent(CType(e.Row,QuestionReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed. A handler that throws stops the change from
        ''' completing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QuestionReportRowChangingEvent) Is Nothing) Then
                RaiseEvent QuestionReportRowChanging(Me, New QuestionReportRowChangeEvent(CType(e.Row,QuestionReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked deleted, when its current values are no longer readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QuestionReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent QuestionReportRowDeleted(Me, New QuestionReportRowChangeEvent(CType(e.Row,QuestionReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its values, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QuestionReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent QuestionReportRowDeleting(Me, New QuestionReportRowChangeEvent(CType(e.Row,QuestionReportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row leaves Rows immediately, with no Deleted state left for a later adapter update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQuestionReportRow(ByVal row As QuestionReportRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same construction as the other table's schema provider. Only the tableTypeName value
        ''' differs, so both share one dataset schema entry in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDataQueries = New dsDataQueries()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Identifies this table class within the wrapper type.
            attribute2.FixedValue = "QuestionReportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison is only needed when xs already holds a schema for the dataset's
            ' target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The reused stream is reset so each candidate is written from an empty
                        ' buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams together and stops at the first
                            ' differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit from the Try, including the early
                    ' return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The schema is added when no identical schema was found under its target namespace.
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
    Partial Public Class Bug_reportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The table name is set before InitClass, and column creation is bracketed by BeginInit
        ''' and EndInit as in the other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bug_report"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings are copied from the source table only where they differ from its owning
        ''' dataset, and the source must have one. Columns are not created, so the typed column
        ''' fields stay unset.
        ''' </summary>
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
        
        ''' <summary>
        ''' After the base restores the columns from serialized data, InitVars binds the typed
        ''' column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the cached fields directly, which stay Nothing until
        ''' initialization has bound them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bug_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbug_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bug_messageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbug_message
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bug_locationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbug_location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bug_can_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbug_can_code
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes into Rows and casts to the typed row. An out-of-range index fails in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Bug_reportRow
            Get
                Return CType(Me.Rows(index),Bug_reportRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a detached row created for this table. A row that already belongs to a table is
        ''' rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBug_reportRow(ByVal row As Bug_reportRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
