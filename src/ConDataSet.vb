' Declares a typed DataSet with a typed Excerpts table and typed row classes for the Outlines,
' OutlinesAndQuestions, Subjects, Tests and TestsAndQuestions tables. Each row class keeps a
' reference to its owning typed table, taken when the row is built, and reads and writes cells
' through that table's column objects, casting the stored object to Integer or String. For
' nullable columns, reading a DBNull throws StrongTypingException, so callers check IsXNull before
' reading and call SetXNull to clear a cell. The Excerpts table passes each base row event on to a
' matching typed event. It also publishes an XML schema type and adds the dataset's schema to a
' schema set unless a byte comparison finds a matching copy already there.
Option Strict Off
Option Explicit On
Partial Public Class ConDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ExcerptsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExcerptsRow)
        
        ''' <summary>
        ''' Runs after a row's change has been committed to the table. The base call comes first, so
        ''' the untyped RowChanged event fires before the typed ExcerptsRowChanged event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' ExcerptsRowChangedEvent is the hidden delegate field that Visual Basic creates for
            ' the ExcerptsRowChanged event. The test skips building the event arguments when
            ' nothing has subscribed.
            If (Not (Me.ExcerptsRowChangedEvent) Is Nothing) Then
                ' Wraps the untyped arguments so handlers receive the row already cast to
                ' ExcerptsRow, along with the DataRowAction that says whether the row was added,
                ' changed, committed, rolled back and so on.
                RaiseEvent ExcerptsRowChanged(Me, New ExcerptsRowChangeEvent(CType(e.Row,ExcerptsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied, so a handler can still throw to cancel the change. The
        ''' base RowChanging event is raised first, then the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ExcerptsRowChangingEvent) Is Nothing) Then
                ' Passes the same row and action as the base event. A handler that throws here
                ' stops the pending change before it reaches the row.
                RaiseEvent ExcerptsRowChanging(Me, New ExcerptsRowChangeEvent(CType(e.Row,ExcerptsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked deleted. Handlers get the typed row, but reading its
        ''' current values at this point fails, because a deleted row only keeps its original
        ''' version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ExcerptsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ExcerptsRowDeleted(Me, New ExcerptsRowChangeEvent(CType(e.Row,ExcerptsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a delete takes effect, while the row's current values can still be read, so
        ''' handlers that need the row's data should subscribe to this event rather than the deleted
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Uses the same pattern as the other overrides: when the hidden delegate field is
            ' Nothing, no argument object is allocated.
            If (Not (Me.ExcerptsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ExcerptsRowDeleting(Me, New ExcerptsRowChangeEvent(CType(e.Row,ExcerptsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table's collection outright. DataRowCollection.Remove acts like
        ''' Delete followed by AcceptChanges, so the row is not left in the Deleted state for a
        ''' later update to send to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveExcerptsRow(ByVal row As ExcerptsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that describes this table when it is serialised as XML, for
        ''' example through IXmlSerializable. As a side effect, it makes sure the dataset's own
        ''' schema is present in the caller's schema set xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty dataset instance is created only to read its Namespace and its
            ' serialisable schema. No data is loaded into it.
            Dim ds As ConDataSet = New ConDataSet()
            ' First wildcard: any number of elements, from zero up to unbounded
            ' (Decimal.MaxValue), in the XML Schema namespace. This lets the inline schema travel
            ' with the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only when a matching declaration is known,
            ' and accepts it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: the diffgram payload. MinOccurs is 1 and MaxOccurs is left at its
            ' default of 1, so exactly one diffgram element is required after the optional schema
            ' elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the dataset's namespace, so a reader can tie the
            ' table to the right dataset schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixes tableTypeName to the table's class name, which is how a consumer of the schema
            ' identifies the table type.
            attribute2.FixedValue = "ExcerptsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the full dataset schema. Its TargetNamespace decides whether the schema set may
            ' already hold an equivalent schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Does a plain add when the namespace is not yet present. Otherwise, each schema
            ' already in that namespace is checked first, so an identical schema is not added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialised dataset schema, written once. s2 is reused as a scratch
                ' buffer for each candidate schema.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Schemas(namespace) returns every schema in the set for that target
                    ' namespace. There may be several, and they are checked in the order the
                    ' enumerator yields them.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Empties s2 before each write so bytes left over from a longer earlier
                        ' candidate cannot skew the length test or the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Compares lengths first because it is cheap. Schemas whose serialised
                        ' sizes differ are never compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are at their ends after writing, so they are rewound
                            ' before the byte loop reads them.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the end of s1
                            ' or at the first unequal pair. For two 500-byte streams that differ
                            ' at byte 37, the loop ends with s1.Position at 38, so the candidate
                            ' is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If s1 was read to its end, the candidate counts as a match. The type
                            ' is returned early, and the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens in Finally, so the memory streams are released on the early
                    ' return, on a normal exit and if a schema write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or when no candidate matched. The dataset schema
            ' is added, then the same complex type is returned as in the matched case.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OutlinesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, cached once in the constructor, so each property
        ''' reaches its column object without casting Me.Table every time.
        ''' </summary>
        Private tableOutlines As OutlinesDataTable
        
        ''' <summary>
        ''' Friend, so rows are created only through the table's row-building path with a
        ''' DataRowBuilder, not by outside code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast expects the builder's table to be an OutlinesDataTable. Every typed
            ' accessor in this class depends on this field being set here.
            Me.tableOutlines = CType(Me.Table,OutlinesDataTable)
        End Sub
        
        ''' <summary>
        ''' OutlineID has no DBNull guard, unlike the nullable columns. If the cell held DBNull, the
        ''' CType would throw InvalidCastException directly instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutlineID() As Integer
            Get
                Return CType(Me(Me.tableOutlines.OutlineIDColumn),Integer)
            End Get
            Set
                ' Writing through the indexer stores the value in the row's current version and
                ' raises the table's column-change events. The value is converted to the column's
                ' DataType.
                Me(Me.tableOutlines.OutlineIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pattern used by every nullable column: the cast of a DBNull cell throws
        ''' InvalidCastException, which is rethrown as StrongTypingException with the column and
        ''' table names and the original exception as the inner one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOutlines.YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException is reported as a DBNull problem, because the
                    ' column's DataType already limits the cell to an Integer value or DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'Outlines' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an Integer clears a previous null. SetYearNull is the only typed way
                ' to store DBNull again.
                Me(Me.tableOutlines.YearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SubjectID here is the nullable Outlines column read through its own column object. It
        ''' follows the same DBNull-to-StrongTypingException rule as Year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubjectID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOutlines.SubjectIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubjectID' in table 'Outlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutlines.SubjectIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string column follows the same rule: a DBNull cell throws rather than returning
        ''' Nothing or an empty string, so callers that treat a missing value as empty must check
        ''' IsTreeKeyNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TreeKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableOutlines.TreeKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreeKey' in table 'Outlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutlines.TreeKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Topic follows the same null contract as TreeKey: check IsTopicNull first, and clear the
        ''' value with SetTopicNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Topic() As String
            Get
                Try 
                    Return CType(Me(Me.tableOutlines.TopicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Topic' in table 'Outlines' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutlines.TopicColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the cell with DataRow.IsNull without casting, so it never throws for DBNull. Call
        ''' it before the Year getter whenever the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableOutlines.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYearNull()
            ' Convert.DBNull is the same object as DBNull.Value. Storing it marks the cell as
            ' null, and after that IsYearNull returns True and the Year getter throws.
            Me(Me.tableOutlines.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubjectIDNull() As Boolean
            Return Me.IsNull(Me.tableOutlines.SubjectIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubjectIDNull()
            Me(Me.tableOutlines.SubjectIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTreeKeyNull() As Boolean
            Return Me.IsNull(Me.tableOutlines.TreeKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTreeKeyNull()
            Me(Me.tableOutlines.TreeKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTopicNull() As Boolean
            Return Me.IsNull(Me.tableOutlines.TopicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTopicNull()
            Me(Me.tableOutlines.TopicColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OutlinesAndQuestionsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row. Every column accessor below indexes the row through
        ''' this reference.
        ''' </summary>
        Private tableOutlinesAndQuestions As OutlinesAndQuestionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Set once from Me.Table during construction. Later accessors assume the row still
            ' belongs to an OutlinesAndQuestionsDataTable.
            Me.tableOutlinesAndQuestions = CType(Me.Table,OutlinesAndQuestionsDataTable)
        End Sub
        
        ''' <summary>
        ''' Read without a DBNull guard, like the other unguarded integer columns in this document.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutlinesAndQuestionsID() As Integer
            Get
                Return CType(Me(Me.tableOutlinesAndQuestions.OutlinesAndQuestionsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOutlinesAndQuestions.OutlinesAndQuestionsIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable reference to an outline. A null value surfaces as StrongTypingException, so
        ''' check IsOutlineIDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutlineID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOutlinesAndQuestions.OutlineIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutlineID' in table 'OutlinesAndQuestions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutlinesAndQuestions.OutlineIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable reference to a question, with the same null contract as OutlineID in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestionID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOutlinesAndQuestions.QuestionIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestionID' in table 'OutlinesAndQuestions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOutlinesAndQuestions.QuestionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutlineIDNull() As Boolean
            ' Does a null test through the column object, so no cast is attempted and no exception
            ' can come from a DBNull cell.
            Return Me.IsNull(Me.tableOutlinesAndQuestions.OutlineIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutlineIDNull()
            ' Clears the link by storing DBNull. A later OutlineID read throws until a new Integer
            ' is assigned.
            Me(Me.tableOutlinesAndQuestions.OutlineIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuestionIDNull() As Boolean
            Return Me.IsNull(Me.tableOutlinesAndQuestions.QuestionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuestionIDNull()
            Me(Me.tableOutlinesAndQuestions.QuestionIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SubjectsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached SubjectsDataTable that owns this row, used by each typed accessor to find its
        ''' column.
        ''' </summary>
        Private tableSubjects As SubjectsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts the row's table to SubjectsDataTable once, so the accessors below can reach
            ' their columns without a cast on each call.
            Me.tableSubjects = CType(Me.Table,SubjectsDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no try block: a DBNull here would give a raw InvalidCastException, not a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubjectID() As Integer
            Get
                Return CType(Me(Me.tableSubjects.SubjectIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjects.SubjectIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subject and SubjectLong are nullable strings. Their getters throw on DBNull, so use
        ''' IsSubjectNull and IsSubjectLongNull to test for a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubjects.SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subject' in table 'Subjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubjects.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubjectLong() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubjects.SubjectLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubjectLong' in table 'Subjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubjects.SubjectLongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableSubjects.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubjectNull()
            ' After this, IsSubjectNull returns True and the Subject getter throws until a string
            ' is assigned again.
            Me(Me.tableSubjects.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubjectLongNull() As Boolean
            Return Me.IsNull(Me.tableSubjects.SubjectLongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubjectLongNull()
            Me(Me.tableSubjects.SubjectLongColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TestsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached TestsDataTable reference, assigned in the constructor and read by every column
        ''' accessor in this row.
        ''' </summary>
        Private tableTests As TestsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Assigned before any accessor can run, since the row is only reachable after
            ' construction finishes.
            Me.tableTests = CType(Me.Table,TestsDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no DBNull handling, so reading a DBNull cell would throw InvalidCastException from
        ''' the CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestID() As Integer
            Get
                Return CType(Me(Me.tableTests.TestIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTests.TestIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable integer column. Reads throw StrongTypingException on DBNull, so callers check
        ''' IsTestSetIDNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestSetID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTests.TestSetIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestSetID' in table 'Tests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTests.TestSetIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TestName and Subtitle are nullable strings that follow the same rule: check the IsXNull
        ''' method before reading, or be ready for StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTests.TestNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestName' in table 'Tests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTests.TestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subtitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableTests.SubtitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtitle' in table 'Tests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTests.SubtitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTestSetIDNull() As Boolean
            ' Returns True when the TestSetID cell holds DBNull. It is the safe way to test the
            ' column before calling the TestSetID getter.
            Return Me.IsNull(Me.tableTests.TestSetIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTestSetIDNull()
            Me(Me.tableTests.TestSetIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTestNameNull() As Boolean
            Return Me.IsNull(Me.tableTests.TestNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTestNameNull()
            Me(Me.tableTests.TestNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubtitleNull() As Boolean
            Return Me.IsNull(Me.tableTests.SubtitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubtitleNull()
            Me(Me.tableTests.SubtitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TestsAndQuestionsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor. Rows of this type are built by their table, which supplies the
        ''' DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as a TestsAndQuestionsDataTable. Each property below uses it
            ' to find its column.
            Me.tableTestsAndQuestions = CType(Me.Table,TestsAndQuestionsDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no try block: a DBNull in this column reaches the caller as InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestsAndQuestionsID() As Integer
            Get
                Return CType(Me(Me.tableTestsAndQuestions.TestsAndQuestionsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTestsAndQuestions.TestsAndQuestionsIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable test reference. A DBNull read is rethrown as StrongTypingException that names
        ''' TestID and TestsAndQuestions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestsAndQuestions.TestIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestID' in table 'TestsAndQuestions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestsAndQuestions.TestIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable question reference, with the same StrongTypingException behaviour on DBNull as
        ''' TestID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuestionID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestsAndQuestions.QuestionIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestionID' in table 'TestsAndQuestions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestsAndQuestions.QuestionIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column whose getter turns a DBNull cell into StrongTypingException. This row
        ''' offers no IsQuesNumberNull method to test the cell beforehand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuesNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestsAndQuestions.QuesNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuesNumber' in table 'TestsAndQuestions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestsAndQuestions.QuesNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same getter behaviour as QuesNumber: a DBNull cell ends in StrongTypingException, and a
        ''' null check has to go through the table's column, for example with DataRow.IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AuxNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestsAndQuestions.AuxNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxNum' in table 'TestsAndQuestions' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Integer in the row's current version. No typed method here writes
                ' DBNull back into AuxNum.
                Me(Me.tableTestsAndQuestions.AuxNumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
