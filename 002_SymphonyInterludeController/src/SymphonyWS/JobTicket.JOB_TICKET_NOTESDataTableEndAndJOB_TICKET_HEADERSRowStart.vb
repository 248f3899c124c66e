' Holds part of the JobTicket typed DataSet: the end of the JOB_TICKET_NOTES table class and the
' start of the JOB_TICKET_HEADERS row class. InitClass builds the notes table's eight columns and
' its primary key. The overrides make every row the table creates a JOB_TICKET_NOTESRow, and they
' pass the four row-change and row-delete notifications on as typed events. GetTypedTableSchema
' describes the table's XML shape and adds the dataset schema to a shared schema set only when no
' identical copy is already there. JOB_TICKET_HEADERSRow stores its owning table once in its
' constructor, then reads and writes every column through that table's column objects, and most
' getters turn a DBNull read into a StrongTypingException.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits System.Data.DataSet
        
        Partial Public Class JOB_TICKET_NOTESDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Creates the columns in this order, so a column's position in Columns (ID is 0,
            ''' CREATED is 7) follows these Add calls. Reordering them changes positional access and
            ''' the XML element order. Every columnX field used by the typed accessors is assigned
            ''' here, so the table cannot be used until this method has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row
                ' element rather than as an attribute; the Nothing argument leaves the column
                ' without an expression.
                Me.columnID = New System.Data.DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnRGUID = New System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnSITE = New System.Data.DataColumn("SITE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnJOB_NO = New System.Data.DataColumn("JOB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_NO)
                Me.columnJOB_SUB_NO = New System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_SUB_NO)
                Me.columnCOMMENTS = New System.Data.DataColumn("COMMENTS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMMENTS)
                Me.columnCREATED_BY = New System.Data.DataColumn("CREATED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCREATED_BY)
                Me.columnCREATED = New System.Data.DataColumn("CREATED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCREATED)
                ' The final True marks this constraint as the primary key, so ID becomes the
                ' table's PrimaryKey and key lookups such as Rows.Find use it. Adding a second row
                ' with an existing ID throws a ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                ' Seed -1 and step -1 number new rows -1, -2, -3 and so on. Worked example: three
                ' NewJOB_TICKET_NOTESRow calls that are each added to the table get IDs -1, -2 and
                ' -3. Negative keys stay distinct from any positive ID already loaded into the
                ' table.
                Me.columnID.AutoIncrement = true
                Me.columnID.AutoIncrementSeed = -1
                Me.columnID.AutoIncrementStep = -1
                ' Null is refused and the column is read-only, so the auto-numbered key is the
                ' only source of ID for new rows; assigning to ID on a row in the table throws.
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' MaxLength limits apply when a value is stored, so a SITE string longer than 10
                ' characters, or a JOB_NO longer than 20, throws instead of being cut short.
                Me.columnSITE.MaxLength = 10
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                ' 2147483647 is Integer.MaxValue, so COMMENTS is bounded only by the largest
                ' length a MaxLength can express.
                Me.columnCOMMENTS.MaxLength = 2147483647
                Me.columnCREATED_BY.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewJOB_TICKET_NOTESRow() As JOB_TICKET_NOTESRow
                ' The row comes from NewRow, which calls the NewRowFromBuilder override below, so
                ' the cast always succeeds; the row is detached until it is added to Rows.
                Return CType(Me.NewRow,JOB_TICKET_NOTESRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base table calls this for every row it creates, including rows made while
                ' loading data, so each row in the table is a JOB_TICKET_NOTESRow and the casts in
                ' the event methods hold.
                Return New JOB_TICKET_NOTESRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it needs arrays of this table's rows, so the
                ' arrays match the rows built in NewRowFromBuilder.
                Return GetType(JOB_TICKET_NOTESRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the untyped RowChanged event see the
                ' change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' JOB_TICKET_NOTESRowChangedEvent is the event's hidden backing delegate; it is
                ' Nothing while no handler is attached, and the check skips building the typed
                ' arguments in that case.
                If (Not (Me.JOB_TICKET_NOTESRowChangedEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_NOTESRowChanged(Me, New JOB_TICKET_NOTESRowChangeEvent(CType(e.Row,JOB_TICKET_NOTESRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged. A handler that throws here stops the change, because
                ' this runs before the new values are committed to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.JOB_TICKET_NOTESRowChangingEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_NOTESRowChanging(Me, New JOB_TICKET_NOTESRowChangeEvent(CType(e.Row,JOB_TICKET_NOTESRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs after the row is marked deleted; e.Row is still the same typed row object,
                ' but reading its current values may no longer be possible.
                MyBase.OnRowDeleted(e)
                If (Not (Me.JOB_TICKET_NOTESRowDeletedEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_NOTESRowDeleted(Me, New JOB_TICKET_NOTESRowChangeEvent(CType(e.Row,JOB_TICKET_NOTESRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the deletion, so typed subscribers can still read the row's values,
                ' and an exception thrown here stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.JOB_TICKET_NOTESRowDeletingEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_NOTESRowDeleting(Me, New JOB_TICKET_NOTESRowChangeEvent(CType(e.Row,JOB_TICKET_NOTESRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveJOB_TICKET_NOTESRow(ByVal row As JOB_TICKET_NOTESRow)
                ' Rows.Remove takes the row out of the collection outright. Unlike row.Delete, it
                ' leaves no Deleted row behind for a later update, so use Delete when the removal
                ' must reach a data store.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Returns the complex type that stands for this table in XML schema exchange, for
                ' example when the table crosses a web service. The type is a sequence of
                ' inline-schema elements plus one diffgram element, with two fixed attributes. The
                ' side effect is that the whole JobTicket schema ends up in xs exactly once.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh JobTicket is built only to read its Namespace and its serializable
                ' schema; none of its data is used.
                Dim ds As JobTicket = New JobTicket
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' Zero to unbounded elements from the XML Schema namespace, processed laxly, leave
                ' room for an inline schema ahead of the data. Decimal.MaxValue is how MaxOccurs
                ' expresses "unbounded".
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element, which carries the rows together with their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                ' The fixed namespace and tableTypeName values let a consumer map the schema back
                ' to JobTicket and to this table class.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "JOB_TICKET_NOTESDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs only when no byte-identical schema with the
                ' same target namespace is present. If xs holds no schema for that namespace at
                ' all, the comparison is skipped and the schema is added directly.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is then
                        ' written into s2, which SetLength(0) empties first, so a longer earlier
                        ' candidate cannot leave trailing bytes behind.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so only equal lengths go
                            ' on to the byte comparison, after both streams are rewound to the
                            ' start.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' AndAlso checks the position before reading, so the loop stops at
                                ' the end of s1 or at the first differing byte. Worked example:
                                ' for two 3-byte streams that agree everywhere, the loop ends with
                                ' Position 3 equal to Length 3, a match. If the second bytes
                                ' differ, both ReadByte calls have already moved on and the loop
                                ' ends with Position 2, not a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already in xs and the method returns without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or no existing schema matched
                ' byte for byte. The same type object is returned whether or not the schema was
                ' added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        Partial Public Class JOB_TICKET_HEADERSRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Set once in the constructor and used by every property, so each accessor reaches its
            ''' column through the owning table's column fields rather than by name lookup.
            ''' </summary>
            Private tableJOB_TICKET_HEADERS As JOB_TICKET_HEADERSDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableJOB_TICKET_HEADERS = CType(Me.Table,JOB_TICKET_HEADERSDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ID() As Integer
                Get
                    ' Unlike the other getters, there is no catch here, so a DBNull ID surfaces as
                    ' a plain InvalidCastException rather than a StrongTypingException.
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RGUID() As System.Guid
                Get
                    ' A DBNull value fails the cast, and the catch rethrows it as a
                    ' StrongTypingException with the original exception as its inner exception.
                    ' Callers that may meet nulls should test the column first, for example with
                    ' DataRow.IsNull, before reading.
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.RGUIDColumn),System.Guid)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RGUID' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes go through the row indexer, so column rules such as type, null and
                    ' MaxLength checks apply, and the table's changing and changed events fire for
                    ' this row.
                    Me(Me.tableJOB_TICKET_HEADERS.RGUIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SITE() As String
                Get
                    Try 
                        ' Same pattern as RGUID: a null SITE raises StrongTypingException rather
                        ' than returning Nothing or an empty string.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.SITEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SITE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any length limit on the SITE column is enforced here, at assignment, not
                    ' when the row is added to the table.
                    Me(Me.tableJOB_TICKET_HEADERS.SITEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property JOB_NO() As String
                Get
                    Try 
                        ' A DBNull JOB_NO raises StrongTypingException naming this column and
                        ' table, which shows which field was null.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.JOB_NOColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'JOB_NO' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.JOB_NOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property JOB_SUB_NO() As String
                Get
                    Try 
                        ' Same DBNull-to-StrongTypingException rule as the other string columns.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.JOB_SUB_NOColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'JOB_SUB_NO' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.JOB_SUB_NOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property FIELD() As String
                Get
                    Try 
                        ' FIELD is read as a String; DBNull raises StrongTypingException.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.FIELDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FIELD' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.FIELDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PROMPT() As String
                Get
                    Try 
                        ' PROMPT follows the same null-reading rule; guard with IsNull when the
                        ' value is optional.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.PROMPTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PROMPT' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.PROMPTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property METHOD() As String
                Get
                    Try 
                        ' METHOD follows the same null-reading rule as the other string columns.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.METHODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'METHOD' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.METHODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DTYPE() As String
                Get
                    Try 
                        ' DTYPE is returned as stored; nothing here checks or interprets its
                        ' value.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.DTYPEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DTYPE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.DTYPEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property MINLEN() As Integer
                Get
                    Try 
                        ' The stored value is converted to Integer; DBNull cannot be, so it raises
                        ' StrongTypingException instead of returning 0.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.MINLENColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MINLEN' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.MINLENColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property MAXLEN() As Integer
                Get
                    Try 
                        ' MAXLEN is read on its own; nothing here checks that it is at least
                        ' MINLEN.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.MAXLENColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MAXLEN' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.MAXLENColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SORDER() As Short
                Get
                    Try 
                        ' SORDER is a Short, so only -32768 to 32767 can be assigned through this
                        ' property; a wider value fails when the caller converts it.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.SORDERColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SORDER' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.SORDERColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property XPOS() As Short
                Get
                    Try 
                        ' XPOS uses the same Short range; a null value raises
                        ' StrongTypingException rather than giving 0.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.XPOSColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'XPOS' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.XPOSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property YPOS() As Short
                Get
                    Try 
                        ' YPOS follows the same rule as XPOS.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.YPOSColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'YPOS' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.YPOSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property LISTVALUE() As String
                Get
                    Try 
                        ' LISTVALUE is returned exactly as stored; any splitting or parsing is
                        ' left to the caller.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.LISTVALUEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LISTVALUE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.LISTVALUEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VALIDATE_RULE() As String
                Get
                    Try 
                        ' VALIDATE_RULE is returned as stored; nothing here parses or applies it.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.VALIDATE_RULEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'VALIDATE_RULE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.VALIDATE_RULEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property TOOLTIP() As String
                Get
                    Try 
                        ' TOOLTIP follows the same DBNull-to-StrongTypingException rule as the
                        ' other string columns.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.TOOLTIPColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TOOLTIP' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.TOOLTIPColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property LABEL_WIDTH() As Integer
                Get
                    Try 
                        ' LABEL_WIDTH is read as an Integer; a null value raises
                        ' StrongTypingException rather than giving 0.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.LABEL_WIDTHColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LABEL_WIDTH' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.LABEL_WIDTHColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property LABEL_HEIGHT() As Integer
                Get
                    Try 
                        ' LABEL_HEIGHT follows the same rule as LABEL_WIDTH.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.LABEL_HEIGHTColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LABEL_HEIGHT' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.LABEL_HEIGHTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property FIELD_WIDTH() As Integer
                Get
                    Try 
                        ' FIELD_WIDTH is read as an Integer; DBNull raises StrongTypingException.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.FIELD_WIDTHColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FIELD_WIDTH' in table 'JOB_TICKET_HEADERS' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.FIELD_WIDTHColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property FIELD_HEIGHT() As Integer
                Get
                    Try 
                        ' FIELD_HEIGHT follows the same rule as FIELD_WIDTH.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.FIELD_HEIGHTColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FIELD_HEIGHT' in table 'JOB_TICKET_HEADERS' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.FIELD_HEIGHTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property REQUIRED() As Boolean
                Get
                    Try 
                        ' A null REQUIRED raises StrongTypingException instead of reading as
                        ' False, so a missing value stays distinct from an explicit False.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.REQUIREDColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'REQUIRED' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_HEADERS.REQUIREDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VALIDATE() As Boolean
                Get
                    Try 
                        ' VALIDATE follows the same rule: DBNull never turns into False here.
                        Return CType(Me(Me.tableJOB_TICKET_HEADERS.VALIDATEColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'VALIDATE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Boolean stores it through the indexer; to clear the value, set
                    ' DBNull on the column directly, since this setter takes only a Boolean.
                    Me(Me.tableJOB_TICKET_HEADERS.VALIDATEColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
