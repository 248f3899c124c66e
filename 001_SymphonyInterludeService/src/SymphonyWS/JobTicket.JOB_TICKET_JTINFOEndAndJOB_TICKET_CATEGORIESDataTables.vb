' Defines part of a strongly typed ADO.NET DataSet: the end of the JTINFO table class and the
' whole CATEGORIES table class, both nested in JobTicket. The CATEGORIES table builds its eleven
' columns in InitClass from its public constructor. It caches each column in a field that InitVars
' re-binds by name after cloning or deserialization. Base-class row notifications are rewrapped as
' typed row-change events, and rows are added, found by ID and removed through thin wrappers over
' Rows. Each table's shared GetTypedTableSchema gives XML serialization a complex type and
' registers the JobTicket schema in the caller's schema set unless an identical copy is already
' there.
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
        Inherits Global.System.Data.DataSet
        
        Partial Public Class JOB_TICKET_JTINFODataTable
            Inherits Global.System.Data.DataTable
            
            ''' <summary>
            ''' Typed counterpart of the base RowDeleting event; handlers receive the row already
            ''' cast to JOB_TICKET_JTINFORow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_JTINFORowDeleting As JOB_TICKET_JTINFORowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowDeleting subscribers are notified
                ' before the typed event fires.
                MyBase.OnRowDeleting(e)
                ' The cast succeeds because this table creates its rows as JOB_TICKET_JTINFORow;
                ' e.Action is passed through unchanged.
                RaiseEvent JOB_TICKET_JTINFORowDeleting(Me, New JOB_TICKET_JTINFORowChangeEvent(CType(e.Row,JOB_TICKET_JTINFORow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub RemoveJOB_TICKET_JTINFORow(ByVal row As JOB_TICKET_JTINFORow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute pattern, it tells XML serialization how
            ''' this table looks on the wire: any XSD content followed by one required diffgram
            ''' element. It also makes sure the JobTicket schema is in the set xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its namespace and produce its
                ' schema.
                Dim ds As JobTicket = New JobTicket()
                ' The first wildcard admits zero or more elements from the XML Schema namespace
                ' (an inline schema) and validates them laxly; Decimal.MaxValue is how
                ' XmlSchemaAny expresses an unbounded maximum.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element, the format in which
                ' the table's rows and their change state travel.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute is fixed to the dataset's namespace, so a document
                ' carrying a different value does not match this type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Fixed to the typed class name, which lets the receiving side tell which table
                ' type the content belongs to.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "JOB_TICKET_JTINFODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is produced fresh on every call, so it cannot be compared to entries
                ' already in xs by reference; the code below compares serialized bytes instead.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The schema is added unconditionally only when nothing is registered under its
                ' target namespace yet; otherwise any byte-identical copy blocks a duplicate add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate from the set
                        ' is rewritten into the reused s2.
                        dsSchema.Write(s1)
                        ' Only schemas sharing the target namespace are compared; a schema under
                        ' another namespace can never count as a duplicate.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes of a longer, earlier
                            ' candidate from lingering after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per check. For two
                                ' 500-byte schemas that first differ at byte 120, the loop stops
                                ' with s1 at position 121, not 500, so the candidate is rejected.
                                ' AndAlso stops the reads once s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the set
                                ' already holds this schema and the type is returned without
                                ' adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent; the dataset
                ' schema is added so the returned type's content can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class JOB_TICKET_CATEGORIESDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are cached here so the typed column properties and row accessors avoid
            ''' name lookups; InitClass or InitVars must have set them before use.
            ''' </summary>
            Private columnID As Global.System.Data.DataColumn
            
            Private columnRGUID As Global.System.Data.DataColumn
            
            Private columnSITE As Global.System.Data.DataColumn
            
            Private columnJOB_NO As Global.System.Data.DataColumn
            
            Private columnJOB_SUB_NO As Global.System.Data.DataColumn
            
            Private columnCATEGORY As Global.System.Data.DataColumn
            
            Private columnSORDER As Global.System.Data.DataColumn
            
            Private columnXPOS As Global.System.Data.DataColumn
            
            Private columnYPOS As Global.System.Data.DataColumn
            
            Private columnREQUIRED As Global.System.Data.DataColumn
            
            Private columnINTERNAL_USE As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with the fixed name and full column layout. BeginInit and
            ''' EndInit bracket InitClass so the column and constraint setup is applied as one
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "JOB_TICKET_CATEGORIES"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table without copying its
            ''' columns or rows. The table must belong to a DataSet, since the dataset's settings
            ''' are read for comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' dataset's, so values the source merely inherited from its dataset stay inherited
                ' here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, e.g. "en-US" against "en-US", rather
                ' than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and minimum capacity are copied unconditionally, since they have no
                ' dataset-level default to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base rebuilds columns from the serialized data and
            ''' InitClass never runs, so InitVars must bind the cached column fields to those
            ''' columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnID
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
            Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCATEGORY
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSORDER
                End Get
            End Property
            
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
            Public ReadOnly Property REQUIREDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnREQUIRED
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property INTERNAL_USEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnINTERNAL_USE
                End Get
            End Property
            
            ''' <summary>
            ''' Row count including rows marked deleted but not yet accepted, since it reads
            ''' Rows.Count directly; Browsable(false) hides it from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows by position; an index outside 0 to Count - 1 raises the
            ''' collection's own exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_CATEGORIESRow
                Get
                    Return CType(Me.Rows(index),JOB_TICKET_CATEGORIESRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below mirror the base row events and are raised by the On...
            ''' overrides near the end of this class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_CATEGORIESRowChanging As JOB_TICKET_CATEGORIESRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_CATEGORIESRowChanged As JOB_TICKET_CATEGORIESRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_CATEGORIESRowDeleting As JOB_TICKET_CATEGORIESRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_CATEGORIESRowDeleted As JOB_TICKET_CATEGORIESRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewJOB_TICKET_CATEGORIESRow; a row already belonging to a table
            ''' cannot be added again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddJOB_TICKET_CATEGORIESRow(ByVal row As JOB_TICKET_CATEGORIESRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Convenience overload taking every column except ID, in column order, and returning
            ''' the added row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddJOB_TICKET_CATEGORIESRow(ByVal RGUID As System.Guid, ByVal SITE As String, ByVal JOB_NO As String, ByVal JOB_SUB_NO As String, ByVal CATEGORY As String, ByVal SORDER As Short, ByVal XPOS As Short, ByVal YPOS As Short, ByVal REQUIRED As Boolean, ByVal INTERNAL_USE As Boolean) As JOB_TICKET_CATEGORIESRow
                Dim rowJOB_TICKET_CATEGORIESRow As JOB_TICKET_CATEGORIESRow = CType(Me.NewRow,JOB_TICKET_CATEGORIESRow)
                ' The Nothing in the first slot leaves ID to its auto-increment value; the other
                ' values must match InitClass's column order and pass the MaxLength limits, or
                ' assigning ItemArray fails.
                Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_NO, JOB_SUB_NO, CATEGORY, SORDER, XPOS, YPOS, REQUIRED, INTERNAL_USE}
                rowJOB_TICKET_CATEGORIESRow.ItemArray = columnValuesArray
                ' Adding the row makes it Added and checks the unique constraint on ID.
                Me.Rows.Add(rowJOB_TICKET_CATEGORIESRow)
                Return rowJOB_TICKET_CATEGORIESRow
            End Function
            
            ''' <summary>
            ''' Looks up by primary key, which exists because the constraint in InitClass is marked
            ''' as primary key. It returns Nothing when no row has that ID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_CATEGORIESRow
                Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_CATEGORIESRow)
            End Function
            
            ''' <summary>
            ''' Lets For Each walk the table directly; items are JOB_TICKET_CATEGORIESRow objects
            ''' because of NewRowFromBuilder, though the enumerator itself is untyped.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows into an instance from
            ''' CreateInstance. InitVars then points the cached fields at the clone's own columns,
            ''' not this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As JOB_TICKET_CATEGORIESDataTable = CType(MyBase.Clone,JOB_TICKET_CATEGORIESDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes base operations such as Clone produce this typed table rather than a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New JOB_TICKET_CATEGORIESDataTable()
            End Function
            
            ''' <summary>
            ''' Binds cached fields to existing columns by name; a name missing from Columns leaves
            ''' its field Nothing.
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
                Me.columnSORDER = MyBase.Columns("SORDER")
                Me.columnXPOS = MyBase.Columns("XPOS")
                Me.columnYPOS = MyBase.Columns("YPOS")
                Me.columnREQUIRED = MyBase.Columns("REQUIRED")
                Me.columnINTERNAL_USE = MyBase.Columns("INTERNAL_USE")
            End Sub
            
            ''' <summary>
            ''' Defines the schema: the column order here is the order AddJOB_TICKET_CATEGORIESRow
            ''' relies on, and all columns are mapped as XML elements.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnSITE = New Global.System.Data.DataColumn("SITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_NO)
                Me.columnJOB_SUB_NO = New Global.System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_SUB_NO)
                Me.columnCATEGORY = New Global.System.Data.DataColumn("CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCATEGORY)
                Me.columnSORDER = New Global.System.Data.DataColumn("SORDER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSORDER)
                Me.columnXPOS = New Global.System.Data.DataColumn("XPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnXPOS)
                Me.columnYPOS = New Global.System.Data.DataColumn("YPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYPOS)
                Me.columnREQUIRED = New Global.System.Data.DataColumn("REQUIRED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUIRED)
                Me.columnINTERNAL_USE = New Global.System.Data.DataColumn("INTERNAL_USE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINTERNAL_USE)
                ' The final true marks the constraint on ID as the table's primary key, which
                ' FindByID depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
                ' IDs count down from -1: three new rows get -1, -2 and -3. Negative values keep
                ' locally created rows apart from positive keys that a database would assign.
                Me.columnID.AutoIncrement = true
                Me.columnID.AutoIncrementSeed = -1
                Me.columnID.AutoIncrementStep = -1
                ' ID may not be null and cannot be changed once the row is added, because it is
                ' read-only.
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' String length limits are enforced on assignment: an 11-character SITE or a
                ' 4-character JOB_SUB_NO is rejected.
                Me.columnSITE.MaxLength = 10
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                Me.columnCATEGORY.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row with the table's schema; it joins the table only
            ''' through AddJOB_TICKET_CATEGORIESRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewJOB_TICKET_CATEGORIESRow() As JOB_TICKET_CATEGORIESRow
                Return CType(Me.NewRow,JOB_TICKET_CATEGORIESRow)
            End Function
            
            ''' <summary>
            ''' Every row the base NewRow builds becomes a JOB_TICKET_CATEGORIESRow, which is what
            ''' makes the casts elsewhere in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New JOB_TICKET_CATEGORIESRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it creates arrays
            ''' of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(JOB_TICKET_CATEGORIESRow)
            End Function
            
            ''' <summary>
            ''' Raised after a row change is committed; base handlers run before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent JOB_TICKET_CATEGORIESRowChanged(Me, New JOB_TICKET_CATEGORIESRowChangeEvent(CType(e.Row,JOB_TICKET_CATEGORIESRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied; since the base handler runs first, an exception
            ''' from either handler stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent JOB_TICKET_CATEGORIESRowChanging(Me, New JOB_TICKET_CATEGORIESRowChangeEvent(CType(e.Row,JOB_TICKET_CATEGORIESRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' After deletion, e.Row is in the Deleted state, so reading its current column values
            ''' fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent JOB_TICKET_CATEGORIESRowDeleted(Me, New JOB_TICKET_CATEGORIESRowChangeEvent(CType(e.Row,JOB_TICKET_CATEGORIESRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised while the row's values are still readable, before it is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent JOB_TICKET_CATEGORIESRowDeleting(Me, New JOB_TICKET_CATEGORIESRowChangeEvent(CType(e.Row,JOB_TICKET_CATEGORIESRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, unlike Delete, which only marks it for
            ''' deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveJOB_TICKET_CATEGORIESRow(ByVal row As JOB_TICKET_CATEGORIESRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for this table, with the same wildcard layout and duplicate-schema
            ''' check as the JTINFO table's provider.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As JobTicket = New JobTicket()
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
                ' The only part that differs from the JTINFO provider: the fixed table type name.
                attribute2.FixedValue = "JOB_TICKET_CATEGORIESDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when the set already has schemas under the
                ' dataset's target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
                                
                                ' Any byte mismatch ends the scan early, and the loop moves on to
                                ' the next candidate schema.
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
                ' With no identical schema found, the freshly generated one is added, so repeated
                ' calls against one set add it only once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
