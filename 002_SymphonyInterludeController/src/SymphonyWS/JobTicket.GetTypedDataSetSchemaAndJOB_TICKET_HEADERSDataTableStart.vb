' Defines how the JobTicket typed DataSet publishes its XML schema, and a strongly typed table of
' job ticket header rows. Each row describes one field: its prompt, method, data type, length
' limits, sort order, X/Y position, label and field sizes, list values, validation rule, tooltip
' and six boolean flags. GetTypedDataSetSchema returns a complex type that accepts any element in
' the dataset's namespace, and adds the dataset schema to the caller's set unless a byte-identical
' copy is already there. The table caches one DataColumn reference per column. InitVars must
' refill that cache after serialization or cloning, because the column properties read those
' fields.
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
        Inherits DataSet
        
        ''' <summary>
        ''' Builds the schema type used to serialize a JobTicket and registers the dataset's own
        ''' schema in xs at most once. Two things decide whether the schema is added: the target
        ''' namespace must already be present in xs, and one of its schemas must serialize to
        ''' exactly the same bytes. The same complex type object is returned on both the "already
        ''' present" path and the "added" path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance is created only to read its Namespace and its serializable
            ' schema; nothing else about it is used or returned.
            Dim ds As JobTicket = New JobTicket()
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' An xs:any particle limited to the dataset's namespace lets the content be any
            ' element from that namespace. The returned type therefore does not need to list each
            ' table.
            Dim any As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' dsSchema is the schema that either matches something already in xs or gets added at
            ' the end.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema with this target namespace may already be in the set. If so, each candidate
            ' is compared as serialized bytes to avoid adding a duplicate. If no candidate
            ' matches, control falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Only schemas registered under the dataset's target namespace are compared.
                    ' s1 is written once before the loop, while s2 is rewritten for each
                    ' candidate.
                    Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes, so its length and
                        ' content reflect only the current schema. Without it, lengths would
                        ' accumulate across iterations and no later candidate could match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths cannot be identical, so the byte scan is skipped. For
                        ' example, a 1200-byte dsSchema against a 1180-byte candidate goes
                        ' straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are at their ends after writing, so they are rewound
                            ' before comparing from the first byte.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in lockstep and stops either at the
                            ' first pair that differs or when s1 is exhausted. The loop body is
                            ' empty because the reads in the condition do the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A scan that ended with s1's position at its length is treated as a
                            ' match. The method then returns without modifying xs, which leaves
                            ' the schema set free of a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally runs on every exit, including the early Return from inside the
                    ' loop, so both memory streams are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or when no candidate matched by
            ' length and bytes. The dataset schema is then added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class JOB_TICKET_HEADERSDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached references to this table's columns, one per column. They are Nothing until
            ''' InitVars binds them by name. The typed column properties below return these fields
            ''' directly, so the cache must be refreshed whenever the underlying Columns collection
            ''' is rebuilt.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnRGUID As DataColumn
            
            Private columnSITE As DataColumn
            
            Private columnJOB_NO As DataColumn
            
            Private columnJOB_SUB_NO As DataColumn
            
            Private columnFIELD As DataColumn
            
            Private columnPROMPT As DataColumn
            
            Private columnMETHOD As DataColumn
            
            Private columnDTYPE As DataColumn
            
            Private columnMINLEN As DataColumn
            
            Private columnMAXLEN As DataColumn
            
            Private columnSORDER As DataColumn
            
            Private columnXPOS As DataColumn
            
            Private columnYPOS As DataColumn
            
            Private columnLISTVALUE As DataColumn
            
            Private columnVALIDATE_RULE As DataColumn
            
            Private columnTOOLTIP As DataColumn
            
            Private columnLABEL_WIDTH As DataColumn
            
            Private columnLABEL_HEIGHT As DataColumn
            
            Private columnFIELD_WIDTH As DataColumn
            
            Private columnFIELD_HEIGHT As DataColumn
            
            Private columnREQUIRED As DataColumn
            
            Private columnVALIDATE As DataColumn
            
            Private columnINTERNAL_USE As DataColumn
            
            Private columnCAN_DUPLICATE As DataColumn
            
            Private columnISSEARCH As DataColumn
            
            Private columnISSET As DataColumn
            
            ''' <summary>
            ''' Creates an empty table named JOB_TICKET_HEADERS. InitClass runs between BeginInit
            ''' and EndInit, so the table's setup is completed as a single initialization step
            ''' rather than being applied piece by piece.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "JOB_TICKET_HEADERS"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Makes a typed table that takes its name, prefix and minimum capacity from an
            ''' existing table. CaseSensitive, Locale and Namespace are copied only when the source
            ''' table overrides its DataSet's value; otherwise this table keeps inheriting them. The
            ''' source table must belong to a DataSet, since its DataSet is read unconditionally. No
            ''' columns are copied here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two distinct CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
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
            ''' Deserialization constructor. The base restores columns and rows from the
            ''' serialization info, and InitVars then rebinds the cached column fields; without
            ''' that, every column property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field as it stands. It reflects the table's
            ''' current column only after InitVars or the table's own initialization has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RGUIDColumn() As DataColumn
                Get
                    Return Me.columnRGUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property SITEColumn() As DataColumn
                Get
                    Return Me.columnSITE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property JOB_NOColumn() As DataColumn
                Get
                    Return Me.columnJOB_NO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property JOB_SUB_NOColumn() As DataColumn
                Get
                    Return Me.columnJOB_SUB_NO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property FIELDColumn() As DataColumn
                Get
                    Return Me.columnFIELD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROMPTColumn() As DataColumn
                Get
                    Return Me.columnPROMPT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property METHODColumn() As DataColumn
                Get
                    Return Me.columnMETHOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property DTYPEColumn() As DataColumn
                Get
                    Return Me.columnDTYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property MINLENColumn() As DataColumn
                Get
                    Return Me.columnMINLEN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property MAXLENColumn() As DataColumn
                Get
                    Return Me.columnMAXLEN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property SORDERColumn() As DataColumn
                Get
                    Return Me.columnSORDER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property XPOSColumn() As DataColumn
                Get
                    Return Me.columnXPOS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YPOSColumn() As DataColumn
                Get
                    Return Me.columnYPOS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property LISTVALUEColumn() As DataColumn
                Get
                    Return Me.columnLISTVALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property VALIDATE_RULEColumn() As DataColumn
                Get
                    Return Me.columnVALIDATE_RULE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property TOOLTIPColumn() As DataColumn
                Get
                    Return Me.columnTOOLTIP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property LABEL_WIDTHColumn() As DataColumn
                Get
                    Return Me.columnLABEL_WIDTH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property LABEL_HEIGHTColumn() As DataColumn
                Get
                    Return Me.columnLABEL_HEIGHT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property FIELD_WIDTHColumn() As DataColumn
                Get
                    Return Me.columnFIELD_WIDTH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property FIELD_HEIGHTColumn() As DataColumn
                Get
                    Return Me.columnFIELD_HEIGHT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property REQUIREDColumn() As DataColumn
                Get
                    Return Me.columnREQUIRED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property VALIDATEColumn() As DataColumn
                Get
                    Return Me.columnVALIDATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property INTERNAL_USEColumn() As DataColumn
                Get
                    Return Me.columnINTERNAL_USE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property CAN_DUPLICATEColumn() As DataColumn
                Get
                    Return Me.columnCAN_DUPLICATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISSEARCHColumn() As DataColumn
                Get
                    Return Me.columnISSEARCH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISSETColumn() As DataColumn
                Get
                    Return Me.columnISSET
                End Get
            End Property
            
            ''' <summary>
            ''' Row count taken straight from Rows. It is hidden from designer property grids by
            ''' Browsable(false).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows. An out-of-range index throws from the row collection, and
            ''' the cast assumes every row in Rows is a JOB_TICKET_HEADERSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_HEADERSRow
                Get
                    Return CType(Me.Rows(index),JOB_TICKET_HEADERSRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row-change events, one each for the changing, changed, deleting and deleted
            ''' stages, all sharing the typed handler delegate.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_HEADERSRowChanging As JOB_TICKET_HEADERSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_HEADERSRowChanged As JOB_TICKET_HEADERSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_HEADERSRowDeleting As JOB_TICKET_HEADERSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_HEADERSRowDeleted As JOB_TICKET_HEADERSRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by the caller, normally from this table's NewRow.
            ''' DataRowCollection.Add rejects a row that already belongs to this or another table
            ''' and throws if the row breaks a constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddJOB_TICKET_HEADERSRow(ByVal row As JOB_TICKET_HEADERSRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call and returns it. ID is not a parameter,
            ''' so the caller cannot set it here. The remaining arguments map to columns by
            ''' position, not by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddJOB_TICKET_HEADERSRow( _
                        ByVal RGUID As System.Guid,  _
                        ByVal SITE As String,  _
                        ByVal JOB_NO As String,  _
                        ByVal JOB_SUB_NO As String,  _
                        ByVal FIELD As String,  _
                        ByVal PROMPT As String,  _
                        ByVal METHOD As String,  _
                        ByVal DTYPE As String,  _
                        ByVal MINLEN As Integer,  _
                        ByVal MAXLEN As Integer,  _
                        ByVal SORDER As Short,  _
                        ByVal XPOS As Short,  _
                        ByVal YPOS As Short,  _
                        ByVal LISTVALUE As String,  _
                        ByVal VALIDATE_RULE As String,  _
                        ByVal TOOLTIP As String,  _
                        ByVal LABEL_WIDTH As Integer,  _
                        ByVal LABEL_HEIGHT As Integer,  _
                        ByVal FIELD_WIDTH As Integer,  _
                        ByVal FIELD_HEIGHT As Integer,  _
                        ByVal REQUIRED As Boolean,  _
                        ByVal VALIDATE As Boolean,  _
                        ByVal INTERNAL_USE As Boolean,  _
                        ByVal CAN_DUPLICATE As Boolean,  _
                        ByVal ISSEARCH As Boolean,  _
                        ByVal ISSET As Boolean) As JOB_TICKET_HEADERSRow
                ' NewRow gives a detached row shaped by this table's columns. The cast to the
                ' typed row relies on the table producing its typed row class.
                Dim rowJOB_TICKET_HEADERSRow As JOB_TICKET_HEADERSRow = CType(Me.NewRow,JOB_TICKET_HEADERSRow)
                ' Element order must follow the table's column order: slot 0 is ID, slot 1 is
                ' RGUID, and slot 26 is ISSET, for 27 values in all. Nothing in slot 0 leaves ID
                ' to its default or generated value rather than a caller value. Reordering columns
                ' without updating this array would put values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_NO, JOB_SUB_NO, FIELD, PROMPT, METHOD, DTYPE, MINLEN, MAXLEN, SORDER, XPOS, YPOS, LISTVALUE, VALIDATE_RULE, TOOLTIP, LABEL_WIDTH, LABEL_HEIGHT, FIELD_WIDTH, FIELD_HEIGHT, REQUIRED, VALIDATE, INTERNAL_USE, CAN_DUPLICATE, ISSEARCH, ISSET}
                ' Assigning ItemArray sets all columns at once. A value that cannot convert to its
                ' column's type throws before the row is added.
                rowJOB_TICKET_HEADERSRow.ItemArray = columnValuesArray
                ' The row joins the table only here, so a failure in ItemArray leaves the table
                ' unchanged. A key or constraint violation throws from this Add.
                Me.Rows.Add(rowJOB_TICKET_HEADERSRow)
                Return rowJOB_TICKET_HEADERSRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key value. For example, FindByID(42) searches with the
            ''' one-element key {42}. It returns Nothing when no row has that key and throws if the
            ''' table has no primary key defined.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_HEADERSRow
                Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_HEADERSRow)
            End Function
            
            ''' <summary>
            ''' Enumerates Rows, so For Each over the table yields the rows typed as Object; callers
            ''' cast each one to JOB_TICKET_HEADERSRow to use typed members.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies structure but not data, producing a new table whose cached
            ''' column fields are unset. InitVars rebinds them to the clone's own columns; without
            ''' it, the clone's column properties would return Nothing or point nowhere useful.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As JOB_TICKET_HEADERSDataTable = CType(MyBase.Clone,JOB_TICKET_HEADERSDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies the base class with a new typed instance whenever it needs an empty copy of
            ''' this table. This is why the CType in Clone succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New JOB_TICKET_HEADERSDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by looking its column up by name in Columns. A
            ''' name that is absent yields Nothing for that field rather than an error, so column
            ''' names here must stay in step with the table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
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
            End Sub
            
        End Class
        
    End Class
    
End Namespace
