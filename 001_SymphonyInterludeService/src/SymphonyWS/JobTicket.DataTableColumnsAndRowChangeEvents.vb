' Stands in for the parts of the generated typed DataSet JobTicket (TypedDataSetGenerator output) that
' none of the JobTicket*.vb pieces hold: row-change delegates and event argument classes, GetEnumerator,
' missing Row classes and Row constructors, missing column fields and column properties, table
' constructors, row events, InitVars/InitClass where a table lacks them, the JOB_TICKET_LABELS table,
' SchemaChanged and GetTypedDataSetSchema (the XmlSerializer asks for it when the proxy is built).
' Written in the generated pattern of the neighbouring pieces, only what the build asks for.
Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    
    ''' <summary>
    ''' Rebinds the dataset's cached references when one of its collections loses a member. The
    ''' parameter list matches CollectionChangeEventHandler, the delegate that DataTableCollection
    ''' and DataRelationCollection use for their CollectionChanged events, so it can be attached to
    ''' either. Only an event whose Action is Remove leads to the InitVars call; Add and Refresh
    ''' actions fall through and the method returns without touching any state. Removal is singled
    ''' out because a cached field can still point at a table or relation after its collection has
    ''' dropped it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' The sender is never read; the decision rests only on e.Action, so one handler can serve
        ' every collection that raises this event type.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The call runs synchronously inside the event, so by the time the removing call (for
            ' example Tables.Remove) returns to its caller, InitVars has already finished.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an XML Schema complex type for the dataset and, as a side effect, makes sure the
    ''' dataset's full schema is present in xs. The returned type is deliberately thin: a sequence
    ''' holding one wildcard element from the dataset's namespace. Before adding the full schema,
    ''' the method looks at every schema already registered under the same target namespace and
    ''' compares serialized bytes, so repeated calls with the same set do not pile up copies. The xs
    ''' argument must not be Nothing, because Contains is called on it directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh JobTicket is created only to read its Namespace and its serializable schema; the
        ' instance is neither returned nor stored, so whatever its constructor does is repeated on
        ' every call.
        Dim ds As JobTicket = New JobTicket()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard keeps the returned type small: instead of describing every table, the type
        ' says its content is any element from the dataset's namespace, and the detailed
        ' definitions live in the schema registered in xs further down.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' Copying ds.Namespace onto the wildcard ties it to the dataset's own namespace, so only
        ' elements qualified with that namespace match the wildcard.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        ' The sequence with its single wildcard becomes the type's whole content model; no
        ' attributes are added to the type.
        type.Particle = sequence
        ' GetSchemaSerializable produces the complete XmlSchema for the dataset; its
        ' TargetNamespace is the key for both the Contains check and the Schemas lookup below, so
        ' only schemas registered under that same namespace are compared against it.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Contains only asks whether any schema with this target namespace is registered; when
        ' none is, the comparison block is skipped and control goes straight to xs.Add. Example:
        ' on the first call with an empty set Contains returns False, the schema is added, and the
        ' wildcard type is returned.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 receives the dataset's own schema once and serves as the reference copy for every
            ' comparison in the loop.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' s2 is a scratch buffer reused for each candidate schema found under the same
            ' namespace, emptied before every write.
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            ' The Try exists so the Finally closes both streams on every exit, including the early
            ' Return inside the loop and any exception thrown by Write.
            Try 
                ' Declared outside the loop and reassigned for each candidate; the loop assigns it
                ' before any read, so its starting value of Nothing is never used.
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Written before the loop because the dataset's schema does not change between
                ' candidates; Write leaves s1 positioned at its end, which is why it is rewound
                ' before each comparison.
                dsSchema.Write(s1)
                ' Schemas(namespace) returns every schema registered under that target namespace,
                ' possibly more than one; the loop walks them in the collection's order and stops
                ' at the first one that passes the comparison.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    ' XmlSchemaSet.Schemas(String) yields XmlSchema objects, so this cast only
                    ' restores the static type lost through the untyped IEnumerator.
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating to zero before writing keeps bytes of an earlier, longer
                    ' candidate from surviving past the end of a shorter one; without it s2.Length
                    ' would report the longest schema seen so far and the length check below would
                    ' compare stale data.
                    s2.SetLength(0)
                    ' The candidate is serialized with the same Write method used for s1, so both
                    ' schemas are in the same textual form and the byte comparison compares like
                    ' with like.
                    schema.Write(s2)
                    ' Unequal lengths already show the serialized forms differ, so the candidate
                    ' is skipped without reading any bytes. Example: a 2048-byte reference against
                    ' a 2050-byte candidate fails here and the loop moves to the next schema.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because writing left s2 at its end and an
                        ' earlier comparison may have left s1 part-way through; ReadByte returns
                        ' -1 at end of stream, so reading without rewinding would not look at the
                        ' real content.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream and advances both positions;
                        ' AndAlso checks s1's position first, so no read happens once s1 is
                        ' exhausted. The body is empty because the reads in the condition do all
                        ' the work. Example: two 3-byte streams with matching bytes run three
                        ' passes and leave s1.Position at 3.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is the acceptance test. When a differing pair
                        ' stops the loop before s1's last byte, s1.Position is still below
                        ' s1.Length and the candidate is passed over. Example: with lengths of 3
                        ' and the first bytes differing, the loop stops after one pass at position
                        ' 1, so 1 <> 3 and the next candidate is tried.
                        If (s1.Position = s1.Length) Then
                            ' Returning here skips xs.Add, so a set that already holds a matching
                            ' schema is left unchanged; the Finally still runs and closes both
                            ' streams.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Not (s1) Is Nothing is VB's older spelling of a not-Nothing test; both streams
                ' were created before the Try, so here they hold stream objects and Close releases
                ' their buffers.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or when none of the registered ones
        ' passed the comparison; in the second case Add places a further schema under a namespace
        ' that already had one.
        xs.Add(dsSchema)
        ' Both exits return the same wildcard type built at the start; the only difference between
        ' them is whether xs was changed.
        Return type
    End Function
    
    ''' <summary>
    ''' Handler shape for row events on the JOB_TICKET_HEADERS table: the sender plus a
    ''' JOB_TICKET_HEADERSRowChangeEvent, whose Row property is already typed as
    ''' JOB_TICKET_HEADERSRow, so a handler needs no cast. The four events declared on
    ''' JOB_TICKET_HEADERSDataTable in this class use this type. Because the delegate is nested in
    ''' JobTicket, code outside the class names it
    ''' JobTicket.JOB_TICKET_HEADERSRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_HEADERSRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_HEADERSRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKET_ROUTES row events; the argument carries a JOB_TICKET_ROUTESRow
    ''' together with the DataRowAction describing what happened to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_ROUTESRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_ROUTESRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKETS row events; reading e.Row in such a handler gives a
    ''' JOB_TICKETSRow directly rather than a plain DataRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKETSRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKETSRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape used by the three events declared on JOB_TICKET_JTINFODataTable; the argument
    ''' exposes the JOB_TICKET_JTINFORow and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_JTINFORowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_JTINFORowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKET_CATEGORIES row events. VB's relaxed delegate conversion also
    ''' lets AddHandler attach a method whose second parameter is declared as EventArgs, but such a
    ''' handler gives up the typed Row and Action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_CATEGORIESRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_CATEGORIESRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape used by the four events declared on JOB_TICKET_OPTIONSDataTable; since
    ''' e.Action says which kind of change the row went through, one handler can be attached to
    ''' several of those events and branch on it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_OPTIONSRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_OPTIONSRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKET_WORKFLOW row events, carrying a JOB_TICKET_WORKFLOWRow and its
    ''' action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_WORKFLOWRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_WORKFLOWRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKET_TYPES row events, carrying a JOB_TICKET_TYPESRow and its
    ''' action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_TYPESRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_TYPESRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKET_AUDITS row events, carrying a JOB_TICKET_AUDITSRow and its
    ''' action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_AUDITSRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_AUDITSRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKET_TASKS row events, carrying a JOB_TICKET_TASKSRow and its
    ''' action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_TASKSRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_TASKSRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape used by the four events declared on JOB_TICKET_HEADERS_WITH_VALUEDataTable,
    ''' carrying a JOB_TICKET_HEADERS_WITH_VALUERow and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_HEADERS_WITH_VALUERowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_HEADERS_WITH_VALUERowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for JOB_TICKET_MAIN row events, carrying a JOB_TICKET_MAINRow and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JOB_TICKET_MAINRowChangeEventHandler(ByVal sender As Object, ByVal e As JOB_TICKET_MAINRowChangeEvent)
    
    Partial Public Class JOB_TICKET_HEADERSDataTable
        
        ''' <summary>
        ''' Makes the table usable in For Each by handing back the enumerator of its Rows
        ''' collection, so rows come out in the order Rows holds them. Items arrive typed as Object;
        ''' with Option Strict Off a loop variable declared As JOB_TICKET_HEADERSRow converts each
        ''' item implicitly, and an item of any other row type would raise InvalidCastException at
        ''' that conversion. An empty table yields no items, so the loop body never runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Rows still contains rows marked Deleted until changes are accepted, so this
            ' enumerator returns them as well; reading a current value from such a row throws
            ' DeletedRowInaccessibleException, which is why loops over a table with pending
            ' deletes check RowState first.
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    Partial Public Class JOB_TICKET_OPTIONSDataTable
        
        ''' <summary>
        ''' Same enumeration for JOB_TICKET_OPTIONSDataTable. Being Overridable, it can be replaced
        ''' in a derived table class, and callers going through IEnumerable still reach the override
        ''' because the interface mapping dispatches virtually.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Each call creates a new enumerator, so two nested For Each loops over the same table
            ' walk it independently of each other.
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    Partial Public Class JOB_TICKET_NOTESDataTable
        
        ''' <summary>
        ''' Enumeration for JOB_TICKET_NOTESDataTable; rows appear in Rows order, which is the order
        ''' they were added or loaded unless InsertAt placed a row elsewhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    Partial Public Class JOB_TICKET_HEADERS_WITH_VALUEDataTable
        
        ''' <summary>
        ''' Enumeration for JOB_TICKET_HEADERS_WITH_VALUEDataTable; rows come back in Rows order,
        ''' not sorted by any column, so code that needs SORDER or XPOS order has to sort
        ''' explicitly, for example through a DataView or a Select call with a sort string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class JOB_TICKET_LABELSDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Cached reference to the RGUID column, the first column InitClass adds (ordinal 0), typed
        ''' System.Guid. The field is set either when InitClass creates the column or when InitVars
        ''' finds it by name; after the Friend copy constructor it stays Nothing until one of those
        ''' runs.
        ''' </summary>
        Private columnRGUID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' JOB_NO column reference, ordinal 1, typed String; InitClass sets no MaxLength, so the
        ''' default of -1 applies and strings of any length are accepted.
        ''' </summary>
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' PROMPT column reference, ordinal 2, String, with neither a length limit nor a default
        ''' value.
        ''' </summary>
        Private columnPROMPT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LABEL_WIDTH column reference, ordinal 3, typed Integer.
        ''' </summary>
        Private columnLABEL_WIDTH As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LABEL_HEIGHT column reference, ordinal 4, typed Integer.
        ''' </summary>
        Private columnLABEL_HEIGHT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' XPOS column reference, ordinal 5, typed Short, so stored values are limited to -32768
        ''' through 32767.
        ''' </summary>
        Private columnXPOS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' YPOS column reference, ordinal 6, typed Short with the same range as XPOS.
        ''' </summary>
        Private columnYPOS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' INTERNAL_USE column reference, ordinal 7 and the last column InitClass adds, typed
        ''' Boolean.
        ''' </summary>
        Private columnINTERNAL_USE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a stand-alone JOB_TICKET_LABELS table with all eight columns in place. InitClass
        ''' runs between BeginInit and EndInit, the ISupportInitialize pair DataTable uses to treat
        ''' a batch of setup as a single initialization, so the column additions are finished as one
        ''' step. When this constructor returns, every column field holds a column that belongs to
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is the key DataSet.Tables uses for lookups and the element name used when
            ' the table is written as XML; adding this table to a DataSet that already holds a
            ' table named JOB_TICKET_LABELS in the same namespace throws DuplicateNameException.
            Me.TableName = "JOB_TICKET_LABELS"
            Me.BeginInit
            ' InitClass must run once per table: it adds columns by name, and a second run would
            ' try to add a second RGUID column and fail with DuplicateNameException.
            Me.InitClass
            ' EndInit closes the initialization begun two lines up; leaving it out would keep the
            ' table in its initializing state.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates a typed table that takes its settings from an existing DataTable: name, prefix
        ''' and minimum capacity are always copied, while case sensitivity, locale and namespace are
        ''' copied only where the source differs from its own DataSet. No columns are created here,
        ''' so every column field stays Nothing until InitVars runs against a Columns collection
        ''' that holds the expected names. Friend limits callers to the same assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' MyBase.New gives an empty table carrying DataTable's defaults, such as a
            ' MinimumCapacity of 50, before the copied settings overwrite some of them.
            MyBase.New
            ' The source's name is reused unchanged, so the typed table is found under the same
            ' key in a Tables collection as the table it was built from.
            Me.TableName = table.TableName
            ' The source must belong to a DataSet, because its DataSet property is dereferenced
            ' here without a check. Case sensitivity is copied only when the table overrides its
            ' DataSet: a DataSet with CaseSensitive False holding a table set to True gives True
            ' here, while two False values leave the new table inheriting from whatever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives culture names such as "en-US"; a
            ' table in "fr-FR" inside an "en-US" DataSet has its locale copied, while equal names
            ' leave the locale to be inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule, so a table that shares its DataSet's namespace does
            ' not get one fixed on it and will take the namespace of the DataSet it is later added
            ' to.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the DataSet.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is the row count DataTable reserves storage for before growing;
            ' copying it keeps the typed table's preallocation the same as the source's.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Exposes the RGUID column so callers can index rows with the DataColumn object, as in
        ''' row(table.RGUIDColumn), which skips a lookup by name. InitClass gives the column no
        ''' default value and leaves AllowDBNull at its default of True, so a row that never had
        ''' RGUID set returns DBNull.Value here rather than Guid.Empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        ''' <summary>
        ''' The JOB_NO column object. It belongs to this table only, so using it to index a row from
        ''' another table, even one that has its own JOB_NO column, throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        ''' <summary>
        ''' The PROMPT column object; its ColumnName "PROMPT" is what goes into Select filter
        ''' strings and DataView sort strings, where the DataColumn object itself cannot be passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROMPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROMPT
            End Get
        End Property
        
        ''' <summary>
        ''' The LABEL_WIDTH column object. Values assigned through it are converted to Integer on
        ''' the way in: a Double such as 12.7 is stored as 13, while a string like "wide" cannot be
        ''' converted and the assignment throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_WIDTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_WIDTH
            End Get
        End Property
        
        ''' <summary>
        ''' The LABEL_HEIGHT column object; it is Integer-typed like LABEL_WIDTH, so the same
        ''' conversion rules apply to values set through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_HEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_HEIGHT
            End Get
        End Property
        
        ''' <summary>
        ''' The XPOS column object, typed Short. A value outside -32768 through 32767, such as
        ''' 40000, cannot be converted and the assignment throws instead of wrapping around.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXPOS
            End Get
        End Property
        
        ''' <summary>
        ''' The YPOS column object. An unset YPOS reads as DBNull.Value, and CShort applied to that
        ''' value throws InvalidCastException, so readers call IsNull on the row before converting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYPOS
            End Get
        End Property
        
        ''' <summary>
        ''' The INTERNAL_USE column object, typed Boolean; a string converts only when Boolean.Parse
        ''' accepts it, so "True" or "false" are stored and "yes" makes the assignment throw. Since
        ''' DBNull is allowed, the column has three states: True, False and unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INTERNAL_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINTERNAL_USE
            End Get
        End Property
        
        ''' <summary>
        ''' Points every column field at the column of the same name now in Columns, which is how
        ''' the fields become usable after the copy constructor or stay valid after columns were
        ''' replaced. Lookup goes through DataColumnCollection's name indexer, which returns Nothing
        ''' for a missing name instead of throwing, so an absent column leaves its field Nothing and
        ''' the matching property then returns Nothing as well. Friend access lets other code in the
        ''' assembly trigger the rebinding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The names looked up here must match the names InitClass gives the columns; a column
            ' renamed in one place but not the other would leave this field Nothing after
            ' rebinding.
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnPROMPT = MyBase.Columns("PROMPT")
            Me.columnLABEL_WIDTH = MyBase.Columns("LABEL_WIDTH")
            Me.columnLABEL_HEIGHT = MyBase.Columns("LABEL_HEIGHT")
            Me.columnXPOS = MyBase.Columns("XPOS")
            Me.columnYPOS = MyBase.Columns("YPOS")
            ' The last lookup in the list; since each field is looked up independently, the order
            ' of these lines has no effect on the result.
            Me.columnINTERNAL_USE = MyBase.Columns("INTERNAL_USE")
        End Sub
        
        ''' <summary>
        ''' Creates the eight columns and adds them to Columns in order, which fixes their ordinals
        ''' from RGUID at 0 to INTERNAL_USE at 7. Each column has no expression and
        ''' MappingType.Element, so it stores plain values and is written as a child element, not an
        ''' attribute, when the table goes to XML. The parameterless constructor calls it between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The field is assigned before Columns.Add, so if the add fails, for instance on a
            ' duplicate name, the field already points at a column that is not in the table.
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add hands the column to this table, which assigns its ordinal; a DataColumn
            ' can belong to only one table at a time, so adding this same object to another table
            ' would throw ArgumentException.
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnPROMPT = New Global.System.Data.DataColumn("PROMPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROMPT)
            ' LABEL_WIDTH and LABEL_HEIGHT are Integer, while XPOS and YPOS further down are
            ' Short, so position values have a narrower range than size values.
            Me.columnLABEL_WIDTH = New Global.System.Data.DataColumn("LABEL_WIDTH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLABEL_WIDTH)
            Me.columnLABEL_HEIGHT = New Global.System.Data.DataColumn("LABEL_HEIGHT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLABEL_HEIGHT)
            ' GetType(Short) is System.Int16, which makes the column store 16-bit integers.
            Me.columnXPOS = New Global.System.Data.DataColumn("XPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXPOS)
            Me.columnYPOS = New Global.System.Data.DataColumn("YPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYPOS)
            ' Creating the Boolean column with the same constructor as the others leaves
            ' AllowDBNull True, which is why INTERNAL_USE can be left unset.
            Me.columnINTERNAL_USE = New Global.System.Data.DataColumn("INTERNAL_USE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTERNAL_USE)
        End Sub
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a new row object, for example from NewRow or
        ''' while loading data; returning a JOB_TICKET_LABELSRow means every row this table creates
        ''' is of that class, so casting a row taken from this table to JOB_TICKET_LABELSRow
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder is the only way to construct a DataRow, which keeps row creation in the
            ' table's hands.
            Return New JOB_TICKET_LABELSRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to DataTable, which uses it when it creates arrays of rows, so
        ''' such arrays are typed for JOB_TICKET_LABELSRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOB_TICKET_LABELSRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOB_TICKET_CATEGORIESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, held so row members can reach the table's column
        ''' fields without casting Me.Table each time.
        ''' </summary>
        Private tableJOB_TICKET_CATEGORIES As JOB_TICKET_CATEGORIESDataTable
        
        ''' <summary>
        ''' Builds a row for JOB_TICKET_CATEGORIESDataTable. Friend access and the DataRowBuilder
        ''' parameter mean rows are created by the table, not by callers, since only a table can
        ''' supply a builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table, so Me.Table is valid
            ' on the next line.
            MyBase.New(rb)
            ' CType checks the table's actual type: if this row class were ever built for a table
            ' other than a JOB_TICKET_CATEGORIESDataTable, the cast throws InvalidCastException,
            ' which exposes a mismatched table and row pairing at creation rather than at first
            ' column access.
            Me.tableJOB_TICKET_CATEGORIES = CType(Me.Table,JOB_TICKET_CATEGORIESDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOB_TICKET_TYPESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the JOB_TICKET_TYPESDataTable that owns the row.
        ''' </summary>
        Private tableJOB_TICKET_TYPES As JOB_TICKET_TYPESDataTable
        
        ''' <summary>
        ''' Row constructor for the JOB_TICKET_TYPES table, reached only through a DataRowBuilder
        ''' that the table supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast is done once and stored; a DataRow's Table never changes during its life,
            ' so the cached reference stays correct for as long as the row exists.
            Me.tableJOB_TICKET_TYPES = CType(Me.Table,JOB_TICKET_TYPESDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOB_TICKET_AUDITSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning JOB_TICKET_AUDITSDataTable, cached at construction.
        ''' </summary>
        Private tableJOB_TICKET_AUDITS As JOB_TICKET_AUDITSDataTable
        
        ''' <summary>
        ''' Row constructor for the JOB_TICKET_AUDITS table, reached through a DataRowBuilder from
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' A row built this way knows its table but is not yet in Rows; its RowState stays
            ' Detached until it is added.
            Me.tableJOB_TICKET_AUDITS = CType(Me.Table,JOB_TICKET_AUDITSDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOB_TICKET_TASKSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning JOB_TICKET_TASKSDataTable, cached at construction.
        ''' </summary>
        Private tableJOB_TICKET_TASKS As JOB_TICKET_TASKSDataTable
        
        ''' <summary>
        ''' Row constructor for the JOB_TICKET_TASKS table, reached through a DataRowBuilder from
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the typed table once so later row code avoids repeated casts; the cast throws
            ' InvalidCastException if the owning table is of another class.
            Me.tableJOB_TICKET_TASKS = CType(Me.Table,JOB_TICKET_TASKSDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_HEADERSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns; set once by the constructor and never reassigned, so every
        ''' handler of one event sees the same row.
        ''' </summary>
        Private eventRow As JOB_TICKET_HEADERSRow
        
        ''' <summary>
        ''' What happened to the row, as a DataRowAction value such as Add, Change, Delete or
        ''' Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a row with an action for the JOB_TICKET_HEADERS events. The constructor stores
        ''' whatever it receives without checks, so a Nothing row is kept and later returned as
        ''' Nothing by Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_HEADERSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only: handlers can inspect and edit the row's values, but they cannot swap in a
        ''' different row for later handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_HEADERSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction is a flags enumeration, so a handler that must recognise one action among
        ''' combined values tests it with And rather than with =.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_ROUTESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_ROUTES row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_ROUTESRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_ROUTES row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKET_ROUTESRow with its action; no validation is done, so both values come
        ''' back exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_ROUTESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the row, so a handler reads ROUTES values without casting from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_ROUTESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKETSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKETS row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKETSRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKETS row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKETSRow with its action for handlers of the JOB_TICKETS row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKETSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the JOB_TICKETS row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKETSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor; a handler attached to several events can branch on
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_JTINFORowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_JTINFO row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_JTINFORow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_JTINFO row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Argument object for the three events declared on JOB_TICKET_JTINFODataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_JTINFORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the JTINFO row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_JTINFORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_CATEGORIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_CATEGORIES row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_CATEGORIESRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_CATEGORIES row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKET_CATEGORIESRow with its action; both values are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_CATEGORIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the CATEGORIES row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_CATEGORIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_OPTIONSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_OPTIONS row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_OPTIONSRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_OPTIONS row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Argument object for the four events declared on JOB_TICKET_OPTIONSDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_OPTIONSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the OPTIONS row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_OPTIONSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_WORKFLOWRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_WORKFLOW row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_WORKFLOWRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_WORKFLOW row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKET_WORKFLOWRow with its action; both values are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_WORKFLOWRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the WORKFLOW row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_WORKFLOWRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_TYPESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_TYPES row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_TYPESRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_TYPES row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKET_TYPESRow with its action; both values are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_TYPESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the TYPES row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_TYPESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_AUDITSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_AUDITS row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_AUDITSRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_AUDITS row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKET_AUDITSRow with its action; both values are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_AUDITSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the AUDITS row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_AUDITSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_TASKSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_TASKS row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_TASKSRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_TASKS row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKET_TASKSRow with its action; both values are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_TASKSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the TASKS row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_TASKSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_HEADERS_WITH_VALUERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_HEADERS_WITH_VALUE row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_HEADERS_WITH_VALUERow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_HEADERS_WITH_VALUE row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Argument object for the four events declared on JOB_TICKET_HEADERS_WITH_VALUEDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_HEADERS_WITH_VALUERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the HEADERS_WITH_VALUE row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_HEADERS_WITH_VALUERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JOB_TICKET_MAINRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The JOB_TICKET_MAIN row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As JOB_TICKET_MAINRow
        
        ''' <summary>
        ''' The DataRowAction that applies to the JOB_TICKET_MAIN row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a JOB_TICKET_MAINRow with its action; both values are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JOB_TICKET_MAINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the MAIN row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JOB_TICKET_MAINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed to the constructor, unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class JOB_TICKET_HEADERSDataTable
        
        ''' <summary>
        ''' First of the cached column references for JOB_TICKET_HEADERS. Each field is filled by
        ''' InitVars, which binds all 28 fields declared here by looking their names up in Columns;
        ''' until that happens, or when a name is missing, a field is Nothing. The fields are read
        ''' by the column properties below, so their values are only as current as the last InitVars
        ''' run.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnSITE As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnFIELD As Global.System.Data.DataColumn
        
        Private columnPROMPT As Global.System.Data.DataColumn
        
        Private columnMETHOD As Global.System.Data.DataColumn
        
        Private columnDTYPE As Global.System.Data.DataColumn
        
        Private columnMINLEN As Global.System.Data.DataColumn
        
        Private columnMAXLEN As Global.System.Data.DataColumn
        
        Private columnSORDER As Global.System.Data.DataColumn
        
        Private columnXPOS As Global.System.Data.DataColumn
        
        Private columnYPOS As Global.System.Data.DataColumn
        
        Private columnLISTVALUE As Global.System.Data.DataColumn
        
        Private columnVALIDATE_RULE As Global.System.Data.DataColumn
        
        Private columnTOOLTIP As Global.System.Data.DataColumn
        
        Private columnLABEL_WIDTH As Global.System.Data.DataColumn
        
        Private columnLABEL_HEIGHT As Global.System.Data.DataColumn
        
        Private columnFIELD_WIDTH As Global.System.Data.DataColumn
        
        Private columnFIELD_HEIGHT As Global.System.Data.DataColumn
        
        Private columnREQUIRED As Global.System.Data.DataColumn
        
        Private columnVALIDATE As Global.System.Data.DataColumn
        
        Private columnINTERNAL_USE As Global.System.Data.DataColumn
        
        Private columnCAN_DUPLICATE As Global.System.Data.DataColumn
        
        Private columnISSEARCH As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound by InitVars from the column named "ISSET", like the other fields in this block.
        ''' </summary>
        Private columnISSET As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound by InitVars from the column named "CHARACTER_CASE", the last name in its lookup
        ''' list.
        ''' </summary>
        Private columnCHARACTER_CASE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a stand-alone JOB_TICKET_HEADERS table: the name is set, then the table's
        ''' InitClass runs between BeginInit and EndInit so that the column setup is treated as one
        ''' initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' A DataSet holding a table with this name in the same namespace rejects a second one
            ' with DuplicateNameException.
            Me.TableName = "JOB_TICKET_HEADERS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table into a new typed HEADERS table without creating
        ''' any columns; the column fields stay Nothing until InitVars binds them by name. The
        ''' source must belong to a DataSet, since its DataSet property is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only an explicit difference from the DataSet is carried over; when table and DataSet
            ' agree, the new table keeps inheriting the setting from whatever DataSet it is added
            ' to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Comparing culture names through ToString means two CultureInfo objects for the same
            ' culture, such as "en-GB", count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' A table whose namespace differs from its DataSet's, for example because it was given
            ' its own XML namespace, keeps that namespace on the copy.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied as it stands, with no comparison against the DataSet.
            Me.Prefix = table.Prefix
            ' The copy reserves row storage for the same number of rows as the source before it
            ' needs to grow.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached ID column. Like every column property in this block it does no
        ''' lookup, so it costs one field read, and it returns Nothing until InitVars or the table's
        ''' InitClass has set the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        ''' <summary>
        ''' The RGUID column object for this table; other tables in the dataset have RGUID columns
        ''' too, but each is a separate DataColumn, and indexing a HEADERS row with another table's
        ''' RGUID column throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        ''' <summary>
        ''' The SITE column object; ColumnName gives the text "SITE" for use in Select filters such
        ''' as "SITE = 'X'".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        ''' <summary>
        ''' The JOB_NO column object; passing it to row.IsNull tests for an unset value without a
        ''' name lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        ''' <summary>
        ''' The FIELD column object, handy as the key when building a DataView or filtering by field
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROMPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROMPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MINLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMINLEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAXLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAXLEN
            End Get
        End Property
        
        ''' <summary>
        ''' The SORDER column object; rows are not kept in SORDER order, so a caller wanting that
        ''' order builds a DataView with Sort set to this column's ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORDER
            End Get
        End Property
        
        ''' <summary>
        ''' The XPOS column object of this table, a different DataColumn from the XPOS column of the
        ''' labels table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LISTVALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLISTVALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALIDATE_RULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALIDATE_RULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOOLTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOOLTIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_WIDTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_WIDTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_HEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_HEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELD_WIDTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_WIDTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELD_HEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_HEIGHT
            End Get
        End Property
        
        ''' <summary>
        ''' The REQUIRED column object; its DataType property tells a caller which conversion values
        ''' assigned through it will go through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUIREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUIRED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALIDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALIDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INTERNAL_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINTERNAL_USE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAN_DUPLICATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAN_DUPLICATE
            End Get
        End Property
        
        ''' <summary>
        ''' The ISSEARCH column object, the last of the column properties in this block; its
        ''' position here says nothing about the column's ordinal, which comes from the order
        ''' columns were added to Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISSEARCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSEARCH
            End Get
        End Property
        
        ''' <summary>
        ''' Event with the JOB_TICKET_HEADERSRowChangeEventHandler shape. Handlers attached with
        ''' AddHandler or Handles receive the sender and a JOB_TICKET_HEADERSRowChangeEvent; nothing
        ''' in this class raises it, so whether handlers ever run depends on a RaiseEvent for it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERSRowChanging As JOB_TICKET_HEADERSRowChangeEventHandler
        
        ''' <summary>
        ''' Event for the same handler shape, kept as a separate invocation list, so attaching a
        ''' handler here does not attach it to the other row events of this table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERSRowChanged As JOB_TICKET_HEADERSRowChangeEventHandler
        
        ''' <summary>
        ''' Another row event of this table with its own handler list; a handler can read e.Action
        ''' to tell which change the event reports.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERSRowDeleting As JOB_TICKET_HEADERSRowChangeEventHandler
        
        ''' <summary>
        ''' Last of the four row events declared for this table; as with the others, an exception
        ''' thrown by a handler propagates to whichever code raises the event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERSRowDeleted As JOB_TICKET_HEADERSRowChangeEventHandler
        
        ''' <summary>
        ''' Binds all 28 column fields of the HEADERS table to the columns of the same names in
        ''' Columns. Each lookup is independent and returns Nothing for a missing name, so a renamed
        ''' or absent column leaves only its own field Nothing while the others bind normally.
        ''' Running it again after columns change brings every field up to date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The ID lookup comes first, but the order of these lines does not matter because no
            ' line reads a field set by another.
            Me.columnID = MyBase.Columns("ID")
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnSITE = MyBase.Columns("SITE")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnFIELD = MyBase.Columns("FIELD")
            Me.columnPROMPT = MyBase.Columns("PROMPT")
            Me.columnMETHOD = MyBase.Columns("METHOD")
            Me.columnDTYPE = MyBase.Columns("DTYPE")
            Me.columnMINLEN = MyBase.Columns("MINLEN")
            Me.columnMAXLEN = MyBase.Columns("MAXLEN")
            Me.columnSORDER = MyBase.Columns("SORDER")
            Me.columnXPOS = MyBase.Columns("XPOS")
            Me.columnYPOS = MyBase.Columns("YPOS")
            Me.columnLISTVALUE = MyBase.Columns("LISTVALUE")
            Me.columnVALIDATE_RULE = MyBase.Columns("VALIDATE_RULE")
            Me.columnTOOLTIP = MyBase.Columns("TOOLTIP")
            Me.columnLABEL_WIDTH = MyBase.Columns("LABEL_WIDTH")
            Me.columnLABEL_HEIGHT = MyBase.Columns("LABEL_HEIGHT")
            Me.columnFIELD_WIDTH = MyBase.Columns("FIELD_WIDTH")
            Me.columnFIELD_HEIGHT = MyBase.Columns("FIELD_HEIGHT")
            Me.columnREQUIRED = MyBase.Columns("REQUIRED")
            Me.columnVALIDATE = MyBase.Columns("VALIDATE")
            Me.columnINTERNAL_USE = MyBase.Columns("INTERNAL_USE")
            Me.columnCAN_DUPLICATE = MyBase.Columns("CAN_DUPLICATE")
            Me.columnISSEARCH = MyBase.Columns("ISSEARCH")
            Me.columnISSET = MyBase.Columns("ISSET")
            ' The lookup list ends with CHARACTER_CASE; each name here has to match the name the
            ' column was created with.
            Me.columnCHARACTER_CASE = MyBase.Columns("CHARACTER_CASE")
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_OPTIONSDataTable
        
        ''' <summary>
        ''' First of the cached column references for JOB_TICKET_OPTIONS. InitVars binds all 34
        ''' fields declared here by name; until then, or when a name is missing from Columns, a
        ''' field holds Nothing and so does its property.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSITE As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The field name mirrors the column name "OPTION" that InitVars looks up.
        ''' </summary>
        Private columnOPTION As Global.System.Data.DataColumn
        
        Private columnMETHOD As Global.System.Data.DataColumn
        
        Private columnSTEP_NO As Global.System.Data.DataColumn
        
        Private columnSTEP_NAME As Global.System.Data.DataColumn
        
        Private columnSTEP_COST_CODE As Global.System.Data.DataColumn
        
        Private columnVALUE As Global.System.Data.DataColumn
        
        Private columnLISTVALUE As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnMAXLEN As Global.System.Data.DataColumn
        
        Private columnSORDER As Global.System.Data.DataColumn
        
        Private columnXPOS As Global.System.Data.DataColumn
        
        Private columnYPOS As Global.System.Data.DataColumn
        
        Private columnPROCESS_RATE As Global.System.Data.DataColumn
        
        Private columnPROCESS_METHOD As Global.System.Data.DataColumn
        
        Private columnUNIT_COST As Global.System.Data.DataColumn
        
        Private columnSTEP_ENABLED As Global.System.Data.DataColumn
        
        Private columnINDENT As Global.System.Data.DataColumn
        
        Private columnISCOLOR As Global.System.Data.DataColumn
        
        Private columnRESOURCE As Global.System.Data.DataColumn
        
        Private columnPERSONNEL As Global.System.Data.DataColumn
        
        Private columnMANUAL As Global.System.Data.DataColumn
        
        Private columnSCHEDULE As Global.System.Data.DataColumn
        
        Private columnMETERED As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The field name mirrors the column name "MANDITORY" exactly as InitVars spells it; the
        ''' lookup depends on that spelling.
        ''' </summary>
        Private columnMANDITORY As Global.System.Data.DataColumn
        
        Private columnRQ_TIME As Global.System.Data.DataColumn
        
        Private columnSMC_SLIDES As Global.System.Data.DataColumn
        
        Private columnCAN_DUPLICATE As Global.System.Data.DataColumn
        
        Private columnROUTE_LIMITED As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last field in this block, bound from the column named "JOPTGUID".
        ''' </summary>
        Private columnJOPTGUID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a stand-alone JOB_TICKET_OPTIONS table, running the table's InitClass between
        ''' BeginInit and EndInit so the column setup happens as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name set here is both the Tables key and the XML element name for this table's
            ' rows.
            Me.TableName = "JOB_TICKET_OPTIONS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor for the OPTIONS table: it copies table-level settings but no columns or
        ''' rows, so the result is an empty table whose column fields wait for InitVars. The source
        ''' must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet; otherwise the new table inherits case
            ' sensitivity from its own DataSet once added.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when the source departs from its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied as is, so the copy preallocates the same row count as the
            ' source.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The YPOS column object. The column properties of this table are listed in a different
        ''' order from the fields and from InitVars; none of these orders affects column ordinals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYPOS
            End Get
        End Property
        
        ''' <summary>
        ''' The STEP_NO column object; like every property here it returns whatever InitVars last
        ''' bound, including Nothing for a missing column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_NAME
            End Get
        End Property
        
        ''' <summary>
        ''' The CATEGORY column object; a caller filtering options by category can pass its
        ''' ColumnName into Select or a DataView RowFilter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_COST_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_COST_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROCESS_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROCESS_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROCESS_METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROCESS_METHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST
            End Get
        End Property
        
        ''' <summary>
        ''' The VALUE column object for the OPTIONS table; other tables in the dataset with a VALUE
        ''' column hold separate DataColumn objects that cannot index OPTIONS rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LISTVALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLISTVALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_ENABLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_ENABLED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INDENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISCOLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISCOLOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESOURCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESOURCE
            End Get
        End Property
        
        ''' <summary>
        ''' The OPTION column object, bound from the name "OPTION".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERSONNELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONNEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MANUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCHEDULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCHEDULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property METEREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETERED
            End Get
        End Property
        
        ''' <summary>
        ''' The MANDITORY column object, bound from the column name spelled exactly that way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MANDITORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANDITORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RQ_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRQ_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMC_SLIDESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMC_SLIDES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAN_DUPLICATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAN_DUPLICATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTE_LIMITEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTE_LIMITED
            End Get
        End Property
        
        ''' <summary>
        ''' The JOPTGUID column object, the last field InitVars binds for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOPTGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOPTGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETHOD
            End Get
        End Property
        
        ''' <summary>
        ''' The RGUID column object of the OPTIONS table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAXLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAXLEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORDER
            End Get
        End Property
        
        ''' <summary>
        ''' The XPOS column object, the last column property of this block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXPOS
            End Get
        End Property
        
        ''' <summary>
        ''' Row event of the OPTIONS table with the JOB_TICKET_OPTIONSRowChangeEventHandler shape;
        ''' handlers get the row already typed as JOB_TICKET_OPTIONSRow. Nothing in this class
        ''' raises it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowChanging As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        ''' <summary>
        ''' Separate event with its own handler list; attaching here does not subscribe to the other
        ''' OPTIONS row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowChanged As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        ''' <summary>
        ''' Another OPTIONS row event; handlers can read e.Action to see which change is reported.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowDeleting As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        ''' <summary>
        ''' Last of the four OPTIONS row events; an exception thrown by a handler reaches the code
        ''' that raises the event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowDeleted As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        ''' <summary>
        ''' Binds all 34 OPTIONS column fields by name. A missing name yields Nothing for that field
        ''' alone, and a repeated run after columns change refreshes every field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnSITE = MyBase.Columns("SITE")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnOPTION = MyBase.Columns("OPTION")
            Me.columnMETHOD = MyBase.Columns("METHOD")
            Me.columnMAXLEN = MyBase.Columns("MAXLEN")
            Me.columnSORDER = MyBase.Columns("SORDER")
            Me.columnXPOS = MyBase.Columns("XPOS")
            Me.columnYPOS = MyBase.Columns("YPOS")
            Me.columnSTEP_NO = MyBase.Columns("STEP_NO")
            Me.columnSTEP_NAME = MyBase.Columns("STEP_NAME")
            Me.columnSTEP_COST_CODE = MyBase.Columns("STEP_COST_CODE")
            Me.columnPROCESS_RATE = MyBase.Columns("PROCESS_RATE")
            Me.columnPROCESS_METHOD = MyBase.Columns("PROCESS_METHOD")
            Me.columnUNIT_COST = MyBase.Columns("UNIT_COST")
            Me.columnVALUE = MyBase.Columns("VALUE")
            Me.columnLISTVALUE = MyBase.Columns("LISTVALUE")
            Me.columnSTEP_ENABLED = MyBase.Columns("STEP_ENABLED")
            Me.columnINDENT = MyBase.Columns("INDENT")
            Me.columnISCOLOR = MyBase.Columns("ISCOLOR")
            Me.columnRESOURCE = MyBase.Columns("RESOURCE")
            Me.columnPERSONNEL = MyBase.Columns("PERSONNEL")
            Me.columnMANUAL = MyBase.Columns("MANUAL")
            Me.columnSCHEDULE = MyBase.Columns("SCHEDULE")
            Me.columnMETERED = MyBase.Columns("METERED")
            Me.columnMANDITORY = MyBase.Columns("MANDITORY")
            Me.columnRQ_TIME = MyBase.Columns("RQ_TIME")
            Me.columnSMC_SLIDES = MyBase.Columns("SMC_SLIDES")
            Me.columnCAN_DUPLICATE = MyBase.Columns("CAN_DUPLICATE")
            Me.columnROUTE_LIMITED = MyBase.Columns("ROUTE_LIMITED")
            ' The last lookup; JOPTGUID must exist under exactly this name for JOPTGUIDColumn to
            ' return a column.
            Me.columnJOPTGUID = MyBase.Columns("JOPTGUID")
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_OPTIONSRow
        
        ''' <summary>
        ''' Row constructor for the OPTIONS table, reached only through a DataRowBuilder the table
        ''' supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed class; the cast throws InvalidCastException
            ' if the row was built for a table of another class.
            Me.tableJOB_TICKET_OPTIONS = CType(Me.Table,JOB_TICKET_OPTIONSDataTable)
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_WORKFLOWRow
        
        ''' <summary>
        ''' Row constructor for the WORKFLOW table, reached only through a DataRowBuilder the table
        ''' supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed class; a row's table never changes, so the
            ' cached value stays valid.
            Me.tableJOB_TICKET_WORKFLOW = CType(Me.Table,JOB_TICKET_WORKFLOWDataTable)
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_HEADERS_WITH_VALUEDataTable
        
        ''' <summary>
        ''' First of the cached column references for JOB_TICKET_HEADERS_WITH_VALUE. The 29 fields
        ''' here cover the same names as the HEADERS table plus VALUE; each is a separate DataColumn
        ''' reference that belongs to this table only.
        ''' </summary>
        Private columnLABEL_WIDTH As Global.System.Data.DataColumn
        
        Private columnLABEL_HEIGHT As Global.System.Data.DataColumn
        
        Private columnFIELD_WIDTH As Global.System.Data.DataColumn
        
        Private columnFIELD_HEIGHT As Global.System.Data.DataColumn
        
        Private columnREQUIRED As Global.System.Data.DataColumn
        
        Private columnVALIDATE As Global.System.Data.DataColumn
        
        Private columnINTERNAL_USE As Global.System.Data.DataColumn
        
        Private columnCAN_DUPLICATE As Global.System.Data.DataColumn
        
        Private columnISSEARCH As Global.System.Data.DataColumn
        
        Private columnISSET As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The VALUE field is the one name in this block that has no counterpart among the HEADERS
        ''' table's fields.
        ''' </summary>
        Private columnVALUE As Global.System.Data.DataColumn
        
        Private columnCHARACTER_CASE As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSITE As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnFIELD As Global.System.Data.DataColumn
        
        Private columnPROMPT As Global.System.Data.DataColumn
        
        Private columnMETHOD As Global.System.Data.DataColumn
        
        Private columnDTYPE As Global.System.Data.DataColumn
        
        Private columnLISTVALUE As Global.System.Data.DataColumn
        
        Private columnVALIDATE_RULE As Global.System.Data.DataColumn
        
        Private columnTOOLTIP As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnMINLEN As Global.System.Data.DataColumn
        
        Private columnMAXLEN As Global.System.Data.DataColumn
        
        Private columnSORDER As Global.System.Data.DataColumn
        
        Private columnXPOS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last field in this block, for the YPOS column.
        ''' </summary>
        Private columnYPOS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a stand-alone JOB_TICKET_HEADERS_WITH_VALUE table, running the table's InitClass
        ''' between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name is the key for the table in a DataSet's Tables collection and the element
            ' name for its rows in XML.
            Me.TableName = "JOB_TICKET_HEADERS_WITH_VALUE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor for the HEADERS_WITH_VALUE table: table-level settings only, no
        ''' columns, so the column fields stay Nothing until bound. The source must belong to a
        ''' DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Carried over only when the source explicitly differs from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Equal culture names leave the locale to be inherited from the DataSet the new table
            ' joins.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' A differing namespace is copied so the table keeps its own XML namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied without comparison.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The XPOS column object; as with every property in this block, it returns the field as
        ''' last set, which may be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LISTVALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLISTVALUE
            End Get
        End Property
        
        ''' <summary>
        ''' The VALIDATE_RULE column object; its ColumnName is what goes into filter or sort
        ''' strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALIDATE_RULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALIDATE_RULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOOLTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOOLTIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_WIDTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_WIDTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_HEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_HEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELD_WIDTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_WIDTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELD_HEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_HEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUIREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUIRED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALIDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALIDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INTERNAL_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINTERNAL_USE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAN_DUPLICATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAN_DUPLICATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISSEARCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSEARCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISSETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSET
            End Get
        End Property
        
        ''' <summary>
        ''' The VALUE column object, the column that sets this table apart from the HEADERS table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHARACTER_CASEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHARACTER_CASE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROMPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROMPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MINLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMINLEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAXLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAXLEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORDER
            End Get
        End Property
        
        ''' <summary>
        ''' The ID column object, the last column property of this block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        ''' <summary>
        ''' Row event of the HEADERS_WITH_VALUE table; handlers receive a
        ''' JOB_TICKET_HEADERS_WITH_VALUERowChangeEvent with the row already typed. Nothing in this
        ''' class raises it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERS_WITH_VALUERowChanging As JOB_TICKET_HEADERS_WITH_VALUERowChangeEventHandler
        
        ''' <summary>
        ''' Separate event with its own handler list; subscribing here does not subscribe to the
        ''' other three.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERS_WITH_VALUERowChanged As JOB_TICKET_HEADERS_WITH_VALUERowChangeEventHandler
        
        ''' <summary>
        ''' Another row event of this table; e.Action tells the handler which change is reported.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERS_WITH_VALUERowDeleting As JOB_TICKET_HEADERS_WITH_VALUERowChangeEventHandler
        
        ''' <summary>
        ''' Last of the four row events for this table; exceptions from handlers propagate to the
        ''' code that raises it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_HEADERS_WITH_VALUERowDeleted As JOB_TICKET_HEADERS_WITH_VALUERowChangeEventHandler
    End Class
    
    Partial Public Class JOB_TICKETSDataTable
        
        ''' <summary>
        ''' Returns the cached PSJOBNO column of the JOB_TICKETS table. Every property in this block
        ''' is a plain field read with no lookup, so it returns Nothing whenever the field has not
        ''' been bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSJOBNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSJOBNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_TRACKING_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_TRACKING_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_VIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_VIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPPED
            End Get
        End Property
        
        ''' <summary>
        ''' The NQUEUE column object; like the other JOB_TICKETS properties it is only valid for
        ''' rows of the JOB_TICKETS table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NQUEUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNQUEUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NQ_METER_CNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNQ_METER_CNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACCT_EXECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_EXEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NO_ORIGINALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_ORIGINALS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAST_STEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_STEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OWNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWNER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSTRUCTIONSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSTRUCTIONS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APPROVED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPROVED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHONE_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FILEPATHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILEPATH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SETUP_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSETUP_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLEANUP_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLEANUP_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property START_METERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTART_METER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property END_METERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_METER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WASTE_METERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWASTE_METER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTIMATED_HOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTIMATED_HOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORIG_ESTIMATED_HOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIG_ESTIMATED_HOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUSTOMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRP002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLOSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOSED
            End Get
        End Property
        
        ''' <summary>
        ''' The BATES_NO1 column object; the numbered names in this table refer to distinct columns,
        ''' each with its own field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BATES_NO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBATES_NO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VAT_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NON_PRODUCTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNON_PRODUCTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOUCHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOUCHER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIPPING_CHARGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPPING_CHARGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEND_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRACK_WORKFLOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRACK_WORKFLOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BOSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RUSHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUSH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOTIFYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTIFY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BATES_NO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBATES_NO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OLIVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOLIVER
            End Get
        End Property
        
        ''' <summary>
        ''' The bnQUEUE column object. DataColumnCollection's name indexer falls back to a
        ''' case-insensitive match when no exact match exists, so a lookup for "BNQUEUE" would also
        ''' reach this column as long as no other column name differs from it only in case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bnQUEUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbnQUEUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRIORITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIORITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEPT001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REVISEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREVISED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AUDIT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUDIT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTE_LIMITEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTE_LIMITED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISRESERVATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRESERVATION
            End Get
        End Property
        
        ''' <summary>
        ''' The RGUID column object of the JOB_TICKETS table, separate from the RGUID columns of the
        ''' other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DPT001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRP001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP001
            End Get
        End Property
        
        ''' <summary>
        ''' The DPT002 column object, the last column property of this block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DPT002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT002
            End Get
        End Property
    End Class
    
    Partial Public Class JOB_TICKETSRow
        
        ''' <summary>
        ''' Row constructor for the JOB_TICKETS table, reached only through a DataRowBuilder the
        ''' table supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed class; the cast fails with
            ' InvalidCastException if the row was built for a table of another class.
            Me.tableJOB_TICKETS = CType(Me.Table,JOB_TICKETSDataTable)
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_MAINDataTable
        
        ''' <summary>
        ''' Builds a stand-alone JOB_TICKET_MAIN table, running the table's InitClass between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Tables with the same name and namespace cannot coexist in one DataSet, so this name
            ' must be unique there.
            Me.TableName = "JOB_TICKET_MAIN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor for the MAIN table, copying table-level settings but no columns; the
        ''' column fields stay Nothing until bound. The source must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the source overrides its DataSet's case sensitivity.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Copied only when the culture names differ.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Copied only when the source departs from its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied without comparison.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached ROUTEGUID column of the MAIN table; as in the other tables, this is a
        ''' field read that yields Nothing when the field is unbound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTEGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTEGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOBGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOBGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JINFOGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJINFOGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JTYPESRGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJTYPESRGUID
            End Get
        End Property
        
        ''' <summary>
        ''' The JOB_NO column object of the MAIN table; JOB_TICKETS and MAIN both have a JOB_NO
        ''' column, but their DataColumn objects are separate and each indexes only rows of its own
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARENT_SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_SITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRJGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRJGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MSGIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSGID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INVOICEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INVOICE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INVOICE_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_AMT
            End Get
        End Property
        
        ''' <summary>
        ''' The STATUS column object; its ColumnName can be used in a Select filter to pick rows of
        ''' a given status.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FINAL_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINAL_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDOR_INVOICE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_INVOICE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDED_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDED_READYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED_READY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCHEDULEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCHEDULED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STARTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTARTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACCEPTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCEPTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACCEPTED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCEPTED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QA_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQA_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QA_PASSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQA_PASSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMPLETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QA_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQA_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILLABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILLED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOT_BILLABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOT_BILLABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORIG_JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIG_JOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEPARTMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPARTMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUESTED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUESTED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMPLETED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLETED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUESTED_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUESTED_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUESTED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUESTED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORIG_DUE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIG_DUE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORIG_DUE_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIG_DUE_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DUE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DUE_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUE_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NO_SETSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_SETS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NO_ORIGINALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_ORIGINALS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUSTOMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENT
            End Get
        End Property
        
        ''' <summary>
        ''' The PSJOBNO column object of the MAIN table, distinct from the PSJOBNO column object of
        ''' the JOB_TICKETS table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSJOBNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSJOBNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MATTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_TRACKING_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_TRACKING_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_VIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_VIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACCT_EXECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCT_EXEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRADEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRADE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAST_STEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_STEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OWNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOWNER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSTRUCTIONSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSTRUCTIONS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APPROVED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPROVED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHONE_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FILEPATHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILEPATH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERSONNELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONNEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESOURCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESOURCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SETUP_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSETUP_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLEANUP_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLEANUP_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property START_METERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTART_METER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property END_METERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEND_METER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WASTE_METERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWASTE_METER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ESTIMATED_HOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTIMATED_HOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORIG_ESTIMATED_HOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIG_ESTIMATED_HOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BATES_NO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBATES_NO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BATES_NO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBATES_NO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEPT001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DPT001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRP001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NQUEUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNQUEUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NQ_METER_CNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNQ_METER_CNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOUCHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOUCHER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIPPING_CHARGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPPING_CHARGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEND_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEND_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRACK_WORKFLOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRACK_WORKFLOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DPT002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BOSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RUSHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUSH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOTIFYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTIFY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OLIVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOLIVER
            End Get
        End Property
        
        ''' <summary>
        ''' The bnQUEUE column object of the MAIN table, with the same mixed-case name as in the
        ''' JOB_TICKETS table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bnQUEUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbnQUEUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRIORITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIORITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRP002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REVISEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREVISED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AUDIT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUDIT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTE_LIMITEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTE_LIMITED
            End Get
        End Property
        
        ''' <summary>
        ''' The ISRESERVATION column object of the MAIN table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISRESERVATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRESERVATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACCEPTED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCEPTED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIMEKEEPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMEKEEPER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FLOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAILCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAILCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLOSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VAT_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NON_PRODUCTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNON_PRODUCTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTACT_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NO_BOXESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_BOXES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTACT_PHONE_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_PHONE_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEEKENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEEKEND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_COMPANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_COMPANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_ADDRESS01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_ADDRESS01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_ADDRESS02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_ADDRESS02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_ZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PO_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPO_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_COMPANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_COMPANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_ADDRESS01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_ADDRESS01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_ADDRESS02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_ADDRESS02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_ZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_GROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADDRESS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AUTHORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUTHOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEL_METHOD_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_METHOD_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEL_METHOD_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_METHOD_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDER_ROOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENDER_ROOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITEM_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLING_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILLING_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MANIFESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANIFEST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENT_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIPPED_VIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPPED_VIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PACKAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPACKAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DISTRIBUTE_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISTRIBUTE_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FILINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALL_WHEN_READYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_WHEN_READY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOWNTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOWNTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TECHINCIANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTECHINCIAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONFIRMATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONFIRMATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOLUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENT_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SPEEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUESTOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUESTOR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BUILDINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUILDING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FROM_FLOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFROM_FLOOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMPANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTENTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTENTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USRDATE01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSRDATE01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USRDATE02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSRDATE02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USRDATE03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSRDATE03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USRDATE04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSRDATE04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENT_ROOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT_ROOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USRDATE05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSRDATE05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIT01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIT01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIT02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIT02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIT03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIT03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIT04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIT04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDER_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENDER_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDER_ALT_PHONEColumn() As Global.System.Data.DataColumn
            Get
                ' The SENDER_ALT_PHONE column object, the last column property of the MAIN table.
                Return Me.columnSENDER_ALT_PHONE
            End Get
        End Property
    End Class
    
    Partial Public Class JOB_TICKET_JTINFODataTable
        
        ''' <summary>
        ''' Builds a stand-alone JOB_TICKET_JTINFO table, running the table's InitClass between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table's key in Tables and its element name in XML output.
            Me.TableName = "JOB_TICKET_JTINFO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor for the JTINFO table, copying table-level settings but no columns; the
        ''' column fields stay Nothing until bound. The source must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the source overrides its DataSet's case sensitivity.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Copied only when the culture names differ.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Copied only when the source departs from its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied without comparison.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached AUTHOR column of the JTINFO table; like the other properties here it
        ''' returns Nothing while the field is unbound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AUTHORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUTHOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEL_METHOD_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_METHOD_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEL_METHOD_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEL_METHOD_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENT_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENT_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECIPIENT_ROOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPIENT_ROOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDER_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENDER_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDER_ALT_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENDER_ALT_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SENDER_ROOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENDER_ROOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITEM_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLING_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILLING_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MANIFESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANIFEST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIPPED_VIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPPED_VIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PACKAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPACKAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DISTRIBUTE_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISTRIBUTE_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FILINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALL_WHEN_READYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_WHEN_READY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOWNTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOWNTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TECHINCIANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTECHINCIAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONFIRMATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONFIRMATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOLUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SPEEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUESTOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUESTOR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BUILDINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUILDING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FROM_FLOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFROM_FLOOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMPANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATTENTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTENTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USRDATE01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSRDATE01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAILCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAILCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NO_BOXESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_BOXES
            End Get
        End Property
        
        ''' <summary>
        ''' The JOB_NO column object of the JTINFO table, usable only with JTINFO rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PO_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPO_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADDRESS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTACT_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTACT_PHONE_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_PHONE_EXT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEEKENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEEKEND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_COMPANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_COMPANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_ADDRESS01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_ADDRESS01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_ADDRESS02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_ADDRESS02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_ZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_COMPANYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_COMPANY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_ADDRESS01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_ADDRESS01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIMEKEEPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMEKEEPER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_ADDRESS02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_ADDRESS02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_ZIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SHIP_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIP_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVER_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FLOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_GROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EML06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEML06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAI06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAI06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHN06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHN06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALT06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT04Column() As Global.System.Data.DataColumn
            Get
                ' The TEXT04 column object, the last column property of the JTINFO table.
                Return Me.columnTEXT04
            End Get
        End Property
        
        ''' <summary>
        ''' Row event of the JTINFO table with the JOB_TICKET_JTINFORowChangeEventHandler shape;
        ''' handlers receive the row already typed as JOB_TICKET_JTINFORow. Nothing in this class
        ''' raises it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_JTINFORowChanging As JOB_TICKET_JTINFORowChangeEventHandler
        
        ''' <summary>
        ''' Separate event with its own handler list; subscribing here does not subscribe to the
        ''' other JTINFO row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_JTINFORowChanged As JOB_TICKET_JTINFORowChangeEventHandler
        
        ''' <summary>
        ''' The third JTINFO row event; e.Action tells a handler which change is reported.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_JTINFORowDeleted As JOB_TICKET_JTINFORowChangeEventHandler
    End Class
    
    Partial Public Class JOB_TICKET_JTINFORow
        
        ''' <summary>
        ''' Row constructor for the JTINFO table, reached only through a DataRowBuilder the table
        ''' supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed class; the cast throws InvalidCastException
            ' if the row was built for a table of another class.
            Me.tableJOB_TICKET_JTINFO = CType(Me.Table,JOB_TICKET_JTINFODataTable)
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_ROUTESRow
        
        ''' <summary>
        ''' Row constructor for the ROUTES table, reached only through a DataRowBuilder the table
        ''' supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed class; since a row never changes table, the
            ' cached value stays valid.
            Me.tableJOB_TICKET_ROUTES = CType(Me.Table,JOB_TICKET_ROUTESDataTable)
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_NOTESDataTable
        
        ''' <summary>
        ''' Returns the CREATED_BY column, a String column created by InitClass with no length
        ''' limit; an unset value reads as DBNull.Value, not as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_BY
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the CREATED column, typed Date; assigning a string converts it as a date, and
        ''' text that cannot be read as a date makes the assignment throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the RGUID column, typed System.Guid, with no default, so a new note row holds
        ''' DBNull.Value there until a Guid is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the SITE column, a String column with no default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the JOB_NO column of the NOTES table; it indexes only NOTES rows, even though
        ''' other tables have JOB_NO columns too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the JOB_SUB_NO column, a String column like JOB_NO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the COMMENTS column, a String column with no MaxLength, so text of any length is
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        ''' <summary>
        ''' Binds the eight NOTES column fields to the columns of the same names in Columns. A
        ''' missing name leaves only that field Nothing, and running it again after columns change
        ''' brings the fields up to date; the ID field is bound here even though this block has no
        ''' property returning it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is independent, so the order of these lines does not affect the result.
            Me.columnID = MyBase.Columns("ID")
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnSITE = MyBase.Columns("SITE")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
            Me.columnCREATED_BY = MyBase.Columns("CREATED_BY")
            Me.columnCREATED = MyBase.Columns("CREATED")
        End Sub
        
        ''' <summary>
        ''' Creates the eight NOTES columns and adds them in order, fixing their ordinals from ID at
        ''' 0 to CREATED at 7. Each column has no expression and MappingType.Element, allows DBNull
        ''' and has no default, so a new row reads DBNull.Value in every column until values are
        ''' assigned. A second run on the same table would fail with DuplicateNameException on the
        ''' ID column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is typed Integer, so values set through it convert to Int32: a Double such as 4.2
            ' is stored as 4, and a value beyond the Int32 range makes the assignment throw.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Adding assigns ordinal 0 and hands the column to this table; the same DataColumn
            ' cannot be added to a second table.
            MyBase.Columns.Add(Me.columnID)
            ' RGUID is typed System.Guid, matching the RGUID column of the labels table in type
            ' but remaining a separate column object.
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnSITE = New Global.System.Data.DataColumn("SITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE)
            Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New Global.System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnCOMMENTS = New Global.System.Data.DataColumn("COMMENTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS)
            Me.columnCREATED_BY = New Global.System.Data.DataColumn("CREATED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_BY)
            ' CREATED is typed Date, the VB name for System.DateTime.
            Me.columnCREATED = New Global.System.Data.DataColumn("CREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' The last add; CREATED ends up at ordinal 7, the highest in this table.
            MyBase.Columns.Add(Me.columnCREATED)
        End Sub
    End Class
    
    Partial Public Class JOB_TICKET_NOTESRow
        
        ''' <summary>
        ''' Row constructor for the NOTES table, reached only through a DataRowBuilder the table
        ''' supplies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed class; a row built for a table of another
            ' class would fail here with InvalidCastException.
            Me.tableJOB_TICKET_NOTES = CType(Me.Table,JOB_TICKET_NOTESDataTable)
        End Sub
    End Class
    
End Class
End Namespace
