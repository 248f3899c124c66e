' Defines part of a typed DataSet: the JOB_TICKET_MAIN table's row factory, typed row events, row
' removal and XML schema hook, and the JOB_TICKET_HEADERS row class with one typed property per
' column. Rows are created through NewRow, which calls NewRowFromBuilder, which calls the row
' constructor, and the constructor caches the owning typed table. Every property accessor reads or
' writes a cell through that cached table's column objects. The getters cast the boxed cell value.
' Except for ID, a DBNull cell becomes a StrongTypingException. The table's overrides pass
' DataTable row notifications on to strongly typed events, and its schema method adds the dataset
' schema to a schema set at most once per identical copy.
Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits DataSet

    Partial Public Class JOB_TICKET_MAINDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' NewRow goes through the NewRowFromBuilder override below, so this cast always gets a
        ''' JOB_TICKET_MAINRow. The returned row is detached and joins the table only when it is
        ''' passed to Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewJOB_TICKET_MAINRow() As JOB_TICKET_MAINRow
            Return CType(Me.NewRow, JOB_TICKET_MAINRow)
        End Function

        ''' <summary>
        ''' DataTable calls this hook for each row it builds, including rows added from value arrays
        ''' and rows created while loading data. That is why the typed event methods below can cast
        ''' e.Row to JOB_TICKET_MAINRow without failing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New JOB_TICKET_MAINRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the DataTable base, which uses it when it creates typed arrays
        ''' of rows, such as the array returned by Select.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(JOB_TICKET_MAINRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so untyped RowChanged subscribers and the table's own bookkeeping
        ''' run before the typed event. The Nothing test on the hidden backing field skips
        ''' allocating the event args when no one has subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOB_TICKET_MAINRowChangedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_MAINRowChanged(Me, New JOB_TICKET_MAINRowChangeEvent(CType(e.Row, JOB_TICKET_MAINRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Uses the same forwarding order as OnRowChanged, but this runs before the proposed change
        ''' is accepted, so typed handlers see the row while the edit is still pending.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOB_TICKET_MAINRowChangingEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_MAINRowChanging(Me, New JOB_TICKET_MAINRowChangeEvent(CType(e.Row, JOB_TICKET_MAINRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after a row has been marked deleted. The current values of such a row can no longer
        ''' be read, so a typed handler that reads its column properties gets a
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JOB_TICKET_MAINRowDeletedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_MAINRowDeleted(Me, New JOB_TICKET_MAINRowChangeEvent(CType(e.Row, JOB_TICKET_MAINRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values are still readable. In
        ''' this case e.Action is DataRowAction.Delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JOB_TICKET_MAINRowDeletingEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_MAINRowDeleting(Me, New JOB_TICKET_MAINRowChangeEvent(CType(e.Row, JOB_TICKET_MAINRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no deletion is
        ''' left for a later adapter update to send. The row's Delete method is the path that
        ''' records one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveJOB_TICKET_MAINRow(ByVal row As JOB_TICKET_MAINRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized alone: a sequence of two
        ''' lax wildcards plus two fixed attributes. As a side effect it registers the whole
        ''' JobTicket dataset schema in xs, unless a byte-identical copy is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A new dataset instance is created only to supply its Namespace and its serializable
            ' schema. Nothing else in it is used.
            Dim ds As JobTicket = New JobTicket
            ' The first wildcard admits zero or more elements from the XSD namespace, which leaves
            ' room for an inline schema ahead of the data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses maxOccurs unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates a matched element only when a schema for it is available
            ' and otherwise lets it through unchecked.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element in the diffgram namespace, because
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record the dataset namespace and the typed table class
            ' name, so a reader of the schema can map the XML back to this table.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOB_TICKET_MAINDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is fetched here, before the duplicate check, because its
            ' TargetNamespace is the key used to look up existing schemas in xs.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for this namespace, each one is serialized and
            ' compared byte for byte with the dataset schema, so that an identical schema is not
            ' added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written only once. s2 is truncated with SetLength(0)
                    ' and refilled for each candidate, so no bytes from an earlier candidate
                    ' remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate whose length differs is ruled out without any bytes being
                        ' read. Both positions are rewound first because Write left them at the
                        ' end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per pass, and the loop stops at the
                            ' first unequal pair or at the end of s1. For two 5-byte streams that
                            ' differ at index 1, the second pass leaves s1.Position at 2, the test
                            ' below fails, and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return from inside the comparison loop and any exception raised while
                    ' writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or no candidate matched. The dataset
            ' schema is then added and the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOB_TICKET_HEADERSRow
        Inherits DataRow

        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every property uses it
        ''' to reach its DataColumn object, so no column is looked up by name on access.
        ''' </summary>
        Private tableJOB_TICKET_HEADERS As JOB_TICKET_HEADERSDataTable

        ''' <summary>
        ''' Because the constructor is Friend, code outside the assembly can't create rows directly;
        ''' rows come from the typed table's row builder. The cast of Me.Table requires the owning
        ''' table to be a JOB_TICKET_HEADERSDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOB_TICKET_HEADERS = CType(Me.Table, JOB_TICKET_HEADERSDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the properties that follow, ID has no DBNull handling. A DBNull cell makes the
        ''' Integer cast throw InvalidCastException itself rather than a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJOB_TICKET_HEADERS.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_HEADERS.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the accessor pattern for the rest of the class. The getter casts the boxed cell,
        ''' and when the cell holds DBNull the InvalidCastException is rethrown as a
        ''' StrongTypingException that names the column and table, with the original exception kept
        ''' as the inner exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RGUID() As System.Guid
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.RGUIDColumn), System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RGUID' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As System.Guid)
                ' The setter takes a Guid, which is a value type, so it can't store DBNull.
                ' Clearing the cell takes the untyped indexer with DBNull.Value.
                Me(Me.tableJOB_TICKET_HEADERS.RGUIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' In Visual Basic, converting DBNull to String throws InvalidCastException, so string
        ''' columns follow the same rule. An unset cell raises StrongTypingException instead of
        ''' returning Nothing or an empty string, and callers must know the cell is set before they
        ''' read it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SITE() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.SITEColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SITE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.SITEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter passes the cached DataColumn object to the row indexer, which reads the row's
        ''' current version of the value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property JOB_NO() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.JOB_NOColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JOB_NO' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setters write straight through the DataRow indexer. The column's own type,
                ' length and uniqueness constraints are enforced there, and the owning table's
                ' row-change notifications fire when the row is not inside an edit.
                Me(Me.tableJOB_TICKET_HEADERS.JOB_NOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This accessor follows the same DBNull-to-StrongTypingException rule as the other string
        ''' properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property JOB_SUB_NO() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.JOB_SUB_NOColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JOB_SUB_NO' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.JOB_SUB_NOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading through the typed property is what gives the clearer StrongTypingException
        ''' message. Code that indexes the row by name gets DBNull.Value back unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FIELD() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.FIELDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FIELD' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.FIELDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PROMPT() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.PROMPTColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PROMPT' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.PROMPTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A failed read reports the column and table names in its exception message, which helps
        ''' when several string columns of one row are read in sequence.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property METHOD() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.METHODColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'METHOD' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.METHODColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DTYPE() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.DTYPEColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DTYPE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.DTYPEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType from Object goes through Visual Basic's conversion routines, so a boxed value of
        ''' another numeric type is converted instead of rejected. An out-of-range value raises
        ''' OverflowException, which the catch does not translate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MINLEN() As Integer
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.MINLENColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MINLEN' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_HEADERS.MINLENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The same Integer pattern applies here. No check ties this column's value to any other
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MAXLEN() As Integer
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.MAXLENColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MAXLEN' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_HEADERS.MAXLENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Short parameter limits what the setter accepts to -32768 through 32767. Wider values
        ''' must be narrowed before the call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SORDER() As Short
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.SORDERColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SORDER' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableJOB_TICKET_HEADERS.SORDERColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short column with the same DBNull rule. Reading it from a row that was never assigned
        ''' raises StrongTypingException rather than returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property XPOS() As Short
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.XPOSColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'XPOS' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableJOB_TICKET_HEADERS.XPOSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Paired in type with XPOS. Each of the two is read and written independently.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property YPOS() As Short
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.YPOSColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'YPOS' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableJOB_TICKET_HEADERS.YPOSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor. The stored text is returned exactly as held in the cell, with no
        ''' trimming or parsing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LISTVALUE() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.LISTVALUEColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LISTVALUE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.LISTVALUEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Another string accessor. The text is held and returned as is, with nothing in this class
        ''' parsing or applying it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property VALIDATE_RULE() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.VALIDATE_RULEColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'VALIDATE_RULE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.VALIDATE_RULEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the string unchanged, subject only to the column's own constraints.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TOOLTIP() As String
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.TOOLTIPColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TOOLTIP' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_HEADERS.TOOLTIPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The four Integer size properties that start here behave the same way: each converts the
        ''' boxed cell to Integer and translates DBNull alone into StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LABEL_WIDTH() As Integer
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.LABEL_WIDTHColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LABEL_WIDTH' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_HEADERS.LABEL_WIDTHColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LABEL_HEIGHT() As Integer
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.LABEL_HEIGHTColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LABEL_HEIGHT' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_HEADERS.LABEL_HEIGHTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FIELD_WIDTH() As Integer
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.FIELD_WIDTHColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FIELD_WIDTH' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_HEADERS.FIELD_WIDTHColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FIELD_HEIGHT() As Integer
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.FIELD_HEIGHTColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FIELD_HEIGHT' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_HEADERS.FIELD_HEIGHTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getters share the DBNull rule, so an unset flag raises an exception when read
        ''' instead of returning False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property REQUIRED() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.REQUIREDColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'REQUIRED' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_HEADERS.REQUIREDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This Boolean has no link to the other columns in this class. Its value is only read and
        ''' written here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property VALIDATE() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.VALIDATEColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'VALIDATE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_HEADERS.VALIDATEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The same Boolean pattern applies. CType from a boxed non-Boolean value uses Visual Basic
        ''' conversion, so for example a stored numeric 0 would read as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property INTERNAL_USE() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.INTERNAL_USEColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'INTERNAL_USE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_HEADERS.INTERNAL_USEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean accessor that behaves exactly like REQUIRED.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CAN_DUPLICATE() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.CAN_DUPLICATEColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CAN_DUPLICATE' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_HEADERS.CAN_DUPLICATEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last column accessor. Like the others, it raises StrongTypingException for DBNull, and
        ''' assigning it changes an Unchanged row's RowState to Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ISSEARCH() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS.ISSEARCHColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ISSEARCH' in table 'JOB_TICKET_HEADERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_HEADERS.ISSEARCHColumn) = value
            End Set
        End Property
    End Class

End Class
End Namespace
